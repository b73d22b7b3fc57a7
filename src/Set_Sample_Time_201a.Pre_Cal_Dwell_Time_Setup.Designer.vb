Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label_Pre_Cal_Dwell_Time35
        '
        Me.Label_Pre_Cal_Dwell_Time35.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time35.TabIndex = 888
        Me.Label_Pre_Cal_Dwell_Time35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt20
        '
        Me.Label_Pre_Dp_Sqrt20.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt20.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt20.Location = New System.Drawing.Point(158, 494)
        Me.Label_Pre_Dp_Sqrt20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt20.Name = "Label_Pre_Dp_Sqrt20"
        Me.Label_Pre_Dp_Sqrt20.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt20.TabIndex = 873
        Me.Label_Pre_Dp_Sqrt20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt19
        '
        Me.Label_Pre_Dp_Sqrt19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt19.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt19.Location = New System.Drawing.Point(158, 468)
        Me.Label_Pre_Dp_Sqrt19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt19.Name = "Label_Pre_Dp_Sqrt19"
        Me.Label_Pre_Dp_Sqrt19.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt19.TabIndex = 872
        Me.Label_Pre_Dp_Sqrt19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time34
        '
        Me.Label_Pre_Cal_Dwell_Time34.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time34.Location = New System.Drawing.Point(219, 858)
        Me.Label_Pre_Cal_Dwell_Time34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time34.Name = "Label_Pre_Cal_Dwell_Time34"
        Me.Label_Pre_Cal_Dwell_Time34.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time34.TabIndex = 887
        Me.Label_Pre_Cal_Dwell_Time34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt18
        '
        Me.Label_Pre_Dp_Sqrt18.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt18.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt18.Location = New System.Drawing.Point(158, 442)
        Me.Label_Pre_Dp_Sqrt18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt18.Name = "Label_Pre_Dp_Sqrt18"
        Me.Label_Pre_Dp_Sqrt18.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt18.TabIndex = 871
        Me.Label_Pre_Dp_Sqrt18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min49
        '
        Me.Label_Actual_Dwell_Min49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min49.Location = New System.Drawing.Point(379, 1248)
        Me.Label_Actual_Dwell_Min49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min49.Name = "Label_Actual_Dwell_Min49"
        Me.Label_Actual_Dwell_Min49.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min49.TabIndex = 902
        Me.Label_Actual_Dwell_Min49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt17
        '
        Me.Label_Pre_Dp_Sqrt17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt17.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt17.Location = New System.Drawing.Point(158, 416)
        Me.Label_Pre_Dp_Sqrt17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt17.Name = "Label_Pre_Dp_Sqrt17"
        Me.Label_Pre_Dp_Sqrt17.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt17.TabIndex = 870
        Me.Label_Pre_Dp_Sqrt17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time33
        '
        Me.Label_Pre_Cal_Dwell_Time33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time33.Location = New System.Drawing.Point(219, 832)
        Me.Label_Pre_Cal_Dwell_Time33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time33.Name = "Label_Pre_Cal_Dwell_Time33"
        Me.Label_Pre_Cal_Dwell_Time33.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time33.TabIndex = 886
        Me.Label_Pre_Cal_Dwell_Time33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt16
        '
        Me.Label_Pre_Dp_Sqrt16.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt16.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt16.Location = New System.Drawing.Point(158, 390)
        Me.Label_Pre_Dp_Sqrt16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt16.Name = "Label_Pre_Dp_Sqrt16"
        Me.Label_Pre_Dp_Sqrt16.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt16.TabIndex = 869
        Me.Label_Pre_Dp_Sqrt16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt15
        '
        Me.Label_Pre_Dp_Sqrt15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt15.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt15.Location = New System.Drawing.Point(158, 364)
        Me.Label_Pre_Dp_Sqrt15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt15.Name = "Label_Pre_Dp_Sqrt15"
        Me.Label_Pre_Dp_Sqrt15.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt15.TabIndex = 868
        Me.Label_Pre_Dp_Sqrt15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time32
        '
        Me.Label_Pre_Cal_Dwell_Time32.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time32.Location = New System.Drawing.Point(219, 806)
        Me.Label_Pre_Cal_Dwell_Time32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time32.Name = "Label_Pre_Cal_Dwell_Time32"
        Me.Label_Pre_Cal_Dwell_Time32.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time32.TabIndex = 885
        Me.Label_Pre_Cal_Dwell_Time32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt14
        '
        Me.Label_Pre_Dp_Sqrt14.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt14.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt14.Location = New System.Drawing.Point(158, 338)
        Me.Label_Pre_Dp_Sqrt14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt14.Name = "Label_Pre_Dp_Sqrt14"
        Me.Label_Pre_Dp_Sqrt14.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt14.TabIndex = 867
        Me.Label_Pre_Dp_Sqrt14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff45
        '
        Me.Label_Actual_Temp_Diff45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff45.Location = New System.Drawing.Point(497, 1144)
        Me.Label_Actual_Temp_Diff45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff45.Name = "Label_Actual_Temp_Diff45"
        Me.Label_Actual_Temp_Diff45.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff45.TabIndex = 898
        Me.Label_Actual_Temp_Diff45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt13
        '
        Me.Label_Pre_Dp_Sqrt13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt13.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt13.Location = New System.Drawing.Point(158, 312)
        Me.Label_Pre_Dp_Sqrt13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt13.Name = "Label_Pre_Dp_Sqrt13"
        Me.Label_Pre_Dp_Sqrt13.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt13.TabIndex = 866
        Me.Label_Pre_Dp_Sqrt13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt12
        '
        Me.Label_Pre_Dp_Sqrt12.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt12.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt12.Location = New System.Drawing.Point(158, 286)
        Me.Label_Pre_Dp_Sqrt12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt12.Name = "Label_Pre_Dp_Sqrt12"
        Me.Label_Pre_Dp_Sqrt12.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt12.TabIndex = 865
        Me.Label_Pre_Dp_Sqrt12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp47
        '
        Me.Label_Actual_Temp47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp47.Location = New System.Drawing.Point(459, 1196)
        Me.Label_Actual_Temp47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp47.Name = "Label_Actual_Temp47"
        Me.Label_Actual_Temp47.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp47.TabIndex = 900
        Me.Label_Actual_Temp47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt11
        '
        Me.Label_Pre_Dp_Sqrt11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt11.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt11.Location = New System.Drawing.Point(158, 260)
        Me.Label_Pre_Dp_Sqrt11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt11.Name = "Label_Pre_Dp_Sqrt11"
        Me.Label_Pre_Dp_Sqrt11.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt11.TabIndex = 864
        Me.Label_Pre_Dp_Sqrt11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time29
        '
        Me.Label_Pre_Cal_Dwell_Time29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time29.Location = New System.Drawing.Point(219, 728)
        Me.Label_Pre_Cal_Dwell_Time29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time29.Name = "Label_Pre_Cal_Dwell_Time29"
        Me.Label_Pre_Cal_Dwell_Time29.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time29.TabIndex = 882
        Me.Label_Pre_Cal_Dwell_Time29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt10
        '
        Me.Label_Pre_Dp_Sqrt10.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt10.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt10.Location = New System.Drawing.Point(158, 234)
        Me.Label_Pre_Dp_Sqrt10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt10.Name = "Label_Pre_Dp_Sqrt10"
        Me.Label_Pre_Dp_Sqrt10.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt10.TabIndex = 863
        Me.Label_Pre_Dp_Sqrt10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt9
        '
        Me.Label_Pre_Dp_Sqrt9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt9.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt9.Location = New System.Drawing.Point(158, 208)
        Me.Label_Pre_Dp_Sqrt9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt9.Name = "Label_Pre_Dp_Sqrt9"
        Me.Label_Pre_Dp_Sqrt9.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt9.TabIndex = 862
        Me.Label_Pre_Dp_Sqrt9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time28
        '
        Me.Label_Pre_Cal_Dwell_Time28.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time28.Location = New System.Drawing.Point(219, 702)
        Me.Label_Pre_Cal_Dwell_Time28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time28.Name = "Label_Pre_Cal_Dwell_Time28"
        Me.Label_Pre_Cal_Dwell_Time28.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time28.TabIndex = 881
        Me.Label_Pre_Cal_Dwell_Time28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt8
        '
        Me.Label_Pre_Dp_Sqrt8.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt8.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt8.Location = New System.Drawing.Point(158, 182)
        Me.Label_Pre_Dp_Sqrt8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt8.Name = "Label_Pre_Dp_Sqrt8"
        Me.Label_Pre_Dp_Sqrt8.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt8.TabIndex = 861
        Me.Label_Pre_Dp_Sqrt8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff44
        '
        Me.Label_Actual_Temp_Diff44.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff44.Location = New System.Drawing.Point(497, 1118)
        Me.Label_Actual_Temp_Diff44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff44.Name = "Label_Actual_Temp_Diff44"
        Me.Label_Actual_Temp_Diff44.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff44.TabIndex = 897
        Me.Label_Actual_Temp_Diff44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt7
        '
        Me.Label_Pre_Dp_Sqrt7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt7.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt7.Location = New System.Drawing.Point(158, 156)
        Me.Label_Pre_Dp_Sqrt7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt7.Name = "Label_Pre_Dp_Sqrt7"
        Me.Label_Pre_Dp_Sqrt7.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt7.TabIndex = 860
        Me.Label_Pre_Dp_Sqrt7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time27
        '
        Me.Label_Pre_Cal_Dwell_Time27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time27.Location = New System.Drawing.Point(219, 676)
        Me.Label_Pre_Cal_Dwell_Time27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time27.Name = "Label_Pre_Cal_Dwell_Time27"
        Me.Label_Pre_Cal_Dwell_Time27.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time27.TabIndex = 880
        Me.Label_Pre_Cal_Dwell_Time27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt6
        '
        Me.Label_Pre_Dp_Sqrt6.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt6.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt6.Location = New System.Drawing.Point(158, 130)
        Me.Label_Pre_Dp_Sqrt6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt6.Name = "Label_Pre_Dp_Sqrt6"
        Me.Label_Pre_Dp_Sqrt6.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt6.TabIndex = 859
        Me.Label_Pre_Dp_Sqrt6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt5
        '
        Me.Label_Pre_Dp_Sqrt5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt5.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt5.Location = New System.Drawing.Point(158, 104)
        Me.Label_Pre_Dp_Sqrt5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt5.Name = "Label_Pre_Dp_Sqrt5"
        Me.Label_Pre_Dp_Sqrt5.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt5.TabIndex = 858
        Me.Label_Pre_Dp_Sqrt5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time26
        '
        Me.Label_Pre_Cal_Dwell_Time26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Pre_Cal_Dwell_Time26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time26.Location = New System.Drawing.Point(219, 650)
        Me.Label_Pre_Cal_Dwell_Time26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time26.Name = "Label_Pre_Cal_Dwell_Time26"
        Me.Label_Pre_Cal_Dwell_Time26.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time26.TabIndex = 879
        Me.Label_Pre_Cal_Dwell_Time26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt4
        '
        Me.Label_Pre_Dp_Sqrt4.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt4.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt4.Location = New System.Drawing.Point(158, 78)
        Me.Label_Pre_Dp_Sqrt4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt4.Name = "Label_Pre_Dp_Sqrt4"
        Me.Label_Pre_Dp_Sqrt4.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt4.TabIndex = 857
        Me.Label_Pre_Dp_Sqrt4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec48
        '
        Me.Label_Actual_Dwell_Sec48.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec48.Location = New System.Drawing.Point(429, 1222)
        Me.Label_Actual_Dwell_Sec48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec48.Name = "Label_Actual_Dwell_Sec48"
        Me.Label_Actual_Dwell_Sec48.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec48.TabIndex = 901
        Me.Label_Actual_Dwell_Sec48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt3
        '
        Me.Label_Pre_Dp_Sqrt3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt3.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt3.Location = New System.Drawing.Point(158, 52)
        Me.Label_Pre_Dp_Sqrt3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt3.Name = "Label_Pre_Dp_Sqrt3"
        Me.Label_Pre_Dp_Sqrt3.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt3.TabIndex = 856
        Me.Label_Pre_Dp_Sqrt3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time25
        '
        Me.Label_Pre_Cal_Dwell_Time25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time25.Location = New System.Drawing.Point(219, 624)
        Me.Label_Pre_Cal_Dwell_Time25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time25.Name = "Label_Pre_Cal_Dwell_Time25"
        Me.Label_Pre_Cal_Dwell_Time25.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time25.TabIndex = 878
        Me.Label_Pre_Cal_Dwell_Time25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt2
        '
        Me.Label_Pre_Dp_Sqrt2.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt2.Location = New System.Drawing.Point(158, 26)
        Me.Label_Pre_Dp_Sqrt2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt2.Name = "Label_Pre_Dp_Sqrt2"
        Me.Label_Pre_Dp_Sqrt2.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt2.TabIndex = 855
        Me.Label_Pre_Dp_Sqrt2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt1
        '
        Me.Label_Pre_Dp_Sqrt1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt1.Location = New System.Drawing.Point(158, 0)
        Me.Label_Pre_Dp_Sqrt1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt1.Name = "Label_Pre_Dp_Sqrt1"
        Me.Label_Pre_Dp_Sqrt1.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt1.TabIndex = 854
        Me.Label_Pre_Dp_Sqrt1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time24
        '
        Me.Label_Pre_Cal_Dwell_Time24.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time24.Location = New System.Drawing.Point(219, 598)
        Me.Label_Pre_Cal_Dwell_Time24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time24.Name = "Label_Pre_Cal_Dwell_Time24"
        Me.Label_Pre_Cal_Dwell_Time24.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time24.TabIndex = 877
        Me.Label_Pre_Cal_Dwell_Time24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff43
        '
        Me.Label_Actual_Temp_Diff43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff43.Location = New System.Drawing.Point(497, 1092)
        Me.Label_Actual_Temp_Diff43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff43.Name = "Label_Actual_Temp_Diff43"
        Me.Label_Actual_Temp_Diff43.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff43.TabIndex = 896
        Me.Label_Actual_Temp_Diff43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time23
        '
        Me.Label_Pre_Cal_Dwell_Time23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time23.Location = New System.Drawing.Point(219, 572)
        Me.Label_Pre_Cal_Dwell_Time23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time23.Name = "Label_Pre_Cal_Dwell_Time23"
        Me.Label_Pre_Cal_Dwell_Time23.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time23.TabIndex = 876
        Me.Label_Pre_Cal_Dwell_Time23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time22
        '
        Me.Label_Pre_Cal_Dwell_Time22.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time22.Location = New System.Drawing.Point(219, 546)
        Me.Label_Pre_Cal_Dwell_Time22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time22.Name = "Label_Pre_Cal_Dwell_Time22"
        Me.Label_Pre_Cal_Dwell_Time22.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time22.TabIndex = 875
        Me.Label_Pre_Cal_Dwell_Time22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp46
        '
        Me.Label_Actual_Temp46.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp46.Location = New System.Drawing.Point(459, 1170)
        Me.Label_Actual_Temp46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp46.Name = "Label_Actual_Temp46"
        Me.Label_Actual_Temp46.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp46.TabIndex = 899
        Me.Label_Actual_Temp46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time21
        '
        Me.Label_Pre_Cal_Dwell_Time21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time21.Location = New System.Drawing.Point(219, 520)
        Me.Label_Pre_Cal_Dwell_Time21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time21.Name = "Label_Pre_Cal_Dwell_Time21"
        Me.Label_Pre_Cal_Dwell_Time21.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time21.TabIndex = 874
        Me.Label_Pre_Cal_Dwell_Time21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time20
        '
        Me.Label_Pre_Cal_Dwell_Time20.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time20.Location = New System.Drawing.Point(219, 494)
        Me.Label_Pre_Cal_Dwell_Time20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time20.Name = "Label_Pre_Cal_Dwell_Time20"
        Me.Label_Pre_Cal_Dwell_Time20.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time20.TabIndex = 873
        Me.Label_Pre_Cal_Dwell_Time20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff42
        '
        Me.Label_Actual_Temp_Diff42.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff42.Location = New System.Drawing.Point(497, 1066)
        Me.Label_Actual_Temp_Diff42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff42.Name = "Label_Actual_Temp_Diff42"
        Me.Label_Actual_Temp_Diff42.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff42.TabIndex = 895
        Me.Label_Actual_Temp_Diff42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time19
        '
        Me.Label_Pre_Cal_Dwell_Time19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time19.Location = New System.Drawing.Point(219, 468)
        Me.Label_Pre_Cal_Dwell_Time19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time19.Name = "Label_Pre_Cal_Dwell_Time19"
        Me.Label_Pre_Cal_Dwell_Time19.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time19.TabIndex = 872
        Me.Label_Pre_Cal_Dwell_Time19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time18
        '
        Me.Label_Pre_Cal_Dwell_Time18.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time18.Location = New System.Drawing.Point(219, 442)
        Me.Label_Pre_Cal_Dwell_Time18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time18.Name = "Label_Pre_Cal_Dwell_Time18"
        Me.Label_Pre_Cal_Dwell_Time18.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time18.TabIndex = 871
        Me.Label_Pre_Cal_Dwell_Time18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp49
        '
        Me.Label_Actual_Dp49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp49.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp49.Location = New System.Drawing.Point(329, 1248)
        Me.Label_Actual_Dp49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp49.Name = "Label_Actual_Dp49"
        Me.Label_Actual_Dp49.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp49.TabIndex = 902
        Me.Label_Actual_Dp49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time17
        '
        Me.Label_Pre_Cal_Dwell_Time17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time17.Location = New System.Drawing.Point(219, 416)
        Me.Label_Pre_Cal_Dwell_Time17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time17.Name = "Label_Pre_Cal_Dwell_Time17"
        Me.Label_Pre_Cal_Dwell_Time17.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time17.TabIndex = 870
        Me.Label_Pre_Cal_Dwell_Time17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time16
        '
        Me.Label_Pre_Cal_Dwell_Time16.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time16.Location = New System.Drawing.Point(219, 390)
        Me.Label_Pre_Cal_Dwell_Time16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time16.Name = "Label_Pre_Cal_Dwell_Time16"
        Me.Label_Pre_Cal_Dwell_Time16.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time16.TabIndex = 869
        Me.Label_Pre_Cal_Dwell_Time16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff41
        '
        Me.Label_Actual_Temp_Diff41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff41.Location = New System.Drawing.Point(497, 1040)
        Me.Label_Actual_Temp_Diff41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff41.Name = "Label_Actual_Temp_Diff41"
        Me.Label_Actual_Temp_Diff41.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff41.TabIndex = 894
        Me.Label_Actual_Temp_Diff41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time15
        '
        Me.Label_Pre_Cal_Dwell_Time15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time15.Location = New System.Drawing.Point(219, 364)
        Me.Label_Pre_Cal_Dwell_Time15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time15.Name = "Label_Pre_Cal_Dwell_Time15"
        Me.Label_Pre_Cal_Dwell_Time15.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time15.TabIndex = 868
        Me.Label_Pre_Cal_Dwell_Time15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time14
        '
        Me.Label_Pre_Cal_Dwell_Time14.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time14.Location = New System.Drawing.Point(219, 338)
        Me.Label_Pre_Cal_Dwell_Time14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time14.Name = "Label_Pre_Cal_Dwell_Time14"
        Me.Label_Pre_Cal_Dwell_Time14.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time14.TabIndex = 867
        Me.Label_Pre_Cal_Dwell_Time14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp45
        '
        Me.Label_Actual_Temp45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp45.Location = New System.Drawing.Point(459, 1144)
        Me.Label_Actual_Temp45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp45.Name = "Label_Actual_Temp45"
        Me.Label_Actual_Temp45.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp45.TabIndex = 898
        Me.Label_Actual_Temp45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time13
        '
        Me.Label_Pre_Cal_Dwell_Time13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time13.Location = New System.Drawing.Point(219, 312)
        Me.Label_Pre_Cal_Dwell_Time13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time13.Name = "Label_Pre_Cal_Dwell_Time13"
        Me.Label_Pre_Cal_Dwell_Time13.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time13.TabIndex = 866
        Me.Label_Pre_Cal_Dwell_Time13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time12
        '
        Me.Label_Pre_Cal_Dwell_Time12.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time12.Location = New System.Drawing.Point(219, 286)
        Me.Label_Pre_Cal_Dwell_Time12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time12.Name = "Label_Pre_Cal_Dwell_Time12"
        Me.Label_Pre_Cal_Dwell_Time12.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time12.TabIndex = 865
        Me.Label_Pre_Cal_Dwell_Time12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff40
        '
        Me.Label_Actual_Temp_Diff40.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff40.Location = New System.Drawing.Point(497, 1014)
        Me.Label_Actual_Temp_Diff40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff40.Name = "Label_Actual_Temp_Diff40"
        Me.Label_Actual_Temp_Diff40.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff40.TabIndex = 893
        Me.Label_Actual_Temp_Diff40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time11
        '
        Me.Label_Pre_Cal_Dwell_Time11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time11.Location = New System.Drawing.Point(219, 260)
        Me.Label_Pre_Cal_Dwell_Time11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time11.Name = "Label_Pre_Cal_Dwell_Time11"
        Me.Label_Pre_Cal_Dwell_Time11.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time11.TabIndex = 864
        Me.Label_Pre_Cal_Dwell_Time11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time10
        '
        Me.Label_Pre_Cal_Dwell_Time10.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))

    End Sub

End Class
