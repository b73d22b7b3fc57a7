Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Label_Pre_Cal_Dwell_Time10
        '
        Me.Label_Pre_Cal_Dwell_Time10.Location = New System.Drawing.Point(219, 234)
        Me.Label_Pre_Cal_Dwell_Time10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time10.Name = "Label_Pre_Cal_Dwell_Time10"
        Me.Label_Pre_Cal_Dwell_Time10.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time10.TabIndex = 863
        Me.Label_Pre_Cal_Dwell_Time10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec47
        '
        Me.Label_Actual_Dwell_Sec47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec47.Location = New System.Drawing.Point(429, 1196)
        Me.Label_Actual_Dwell_Sec47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec47.Name = "Label_Actual_Dwell_Sec47"
        Me.Label_Actual_Dwell_Sec47.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec47.TabIndex = 900
        Me.Label_Actual_Dwell_Sec47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time9
        '
        Me.Label_Pre_Cal_Dwell_Time9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time9.Location = New System.Drawing.Point(219, 208)
        Me.Label_Pre_Cal_Dwell_Time9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time9.Name = "Label_Pre_Cal_Dwell_Time9"
        Me.Label_Pre_Cal_Dwell_Time9.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time9.TabIndex = 862
        Me.Label_Pre_Cal_Dwell_Time9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time8
        '
        Me.Label_Pre_Cal_Dwell_Time8.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time8.Location = New System.Drawing.Point(219, 182)
        Me.Label_Pre_Cal_Dwell_Time8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time8.Name = "Label_Pre_Cal_Dwell_Time8"
        Me.Label_Pre_Cal_Dwell_Time8.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time8.TabIndex = 861
        Me.Label_Pre_Cal_Dwell_Time8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff39
        '
        Me.Label_Actual_Temp_Diff39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff39.Location = New System.Drawing.Point(497, 988)
        Me.Label_Actual_Temp_Diff39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff39.Name = "Label_Actual_Temp_Diff39"
        Me.Label_Actual_Temp_Diff39.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff39.TabIndex = 892
        Me.Label_Actual_Temp_Diff39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time7
        '
        Me.Label_Pre_Cal_Dwell_Time7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time7.Location = New System.Drawing.Point(219, 156)
        Me.Label_Pre_Cal_Dwell_Time7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time7.Name = "Label_Pre_Cal_Dwell_Time7"
        Me.Label_Pre_Cal_Dwell_Time7.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time7.TabIndex = 860
        Me.Label_Pre_Cal_Dwell_Time7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time6
        '
        Me.Label_Pre_Cal_Dwell_Time6.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time6.Location = New System.Drawing.Point(219, 130)
        Me.Label_Pre_Cal_Dwell_Time6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time6.Name = "Label_Pre_Cal_Dwell_Time6"
        Me.Label_Pre_Cal_Dwell_Time6.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time6.TabIndex = 859
        Me.Label_Pre_Cal_Dwell_Time6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp44
        '
        Me.Label_Actual_Temp44.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp44.Location = New System.Drawing.Point(459, 1118)
        Me.Label_Actual_Temp44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp44.Name = "Label_Actual_Temp44"
        Me.Label_Actual_Temp44.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp44.TabIndex = 897
        Me.Label_Actual_Temp44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time5
        '
        Me.Label_Pre_Cal_Dwell_Time5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time5.Location = New System.Drawing.Point(219, 104)
        Me.Label_Pre_Cal_Dwell_Time5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time5.Name = "Label_Pre_Cal_Dwell_Time5"
        Me.Label_Pre_Cal_Dwell_Time5.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time5.TabIndex = 858
        Me.Label_Pre_Cal_Dwell_Time5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time4
        '
        Me.Label_Pre_Cal_Dwell_Time4.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time4.Location = New System.Drawing.Point(219, 78)
        Me.Label_Pre_Cal_Dwell_Time4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time4.Name = "Label_Pre_Cal_Dwell_Time4"
        Me.Label_Pre_Cal_Dwell_Time4.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time4.TabIndex = 857
        Me.Label_Pre_Cal_Dwell_Time4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff38
        '
        Me.Label_Actual_Temp_Diff38.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff38.Location = New System.Drawing.Point(497, 962)
        Me.Label_Actual_Temp_Diff38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff38.Name = "Label_Actual_Temp_Diff38"
        Me.Label_Actual_Temp_Diff38.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff38.TabIndex = 891
        Me.Label_Actual_Temp_Diff38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time3
        '
        Me.Label_Pre_Cal_Dwell_Time3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time3.Location = New System.Drawing.Point(219, 52)
        Me.Label_Pre_Cal_Dwell_Time3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time3.Name = "Label_Pre_Cal_Dwell_Time3"
        Me.Label_Pre_Cal_Dwell_Time3.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time3.TabIndex = 856
        Me.Label_Pre_Cal_Dwell_Time3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time2
        '
        Me.Label_Pre_Cal_Dwell_Time2.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time2.Location = New System.Drawing.Point(219, 26)
        Me.Label_Pre_Cal_Dwell_Time2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time2.Name = "Label_Pre_Cal_Dwell_Time2"
        Me.Label_Pre_Cal_Dwell_Time2.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time2.TabIndex = 855
        Me.Label_Pre_Cal_Dwell_Time2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min48
        '
        Me.Label_Actual_Dwell_Min48.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min48.Location = New System.Drawing.Point(379, 1222)
        Me.Label_Actual_Dwell_Min48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min48.Name = "Label_Actual_Dwell_Min48"
        Me.Label_Actual_Dwell_Min48.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min48.TabIndex = 901
        Me.Label_Actual_Dwell_Min48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time1
        '
        Me.Label_Pre_Cal_Dwell_Time1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time1.Location = New System.Drawing.Point(219, 0)
        Me.Label_Pre_Cal_Dwell_Time1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time1.Name = "Label_Pre_Cal_Dwell_Time1"
        Me.Label_Pre_Cal_Dwell_Time1.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time1.TabIndex = 854
        Me.Label_Pre_Cal_Dwell_Time1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff37
        '
        Me.Label_Actual_Temp_Diff37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff37.Location = New System.Drawing.Point(497, 936)
        Me.Label_Actual_Temp_Diff37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff37.Name = "Label_Actual_Temp_Diff37"
        Me.Label_Actual_Temp_Diff37.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff37.TabIndex = 890
        Me.Label_Actual_Temp_Diff37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp43
        '
        Me.Label_Actual_Temp43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp43.Location = New System.Drawing.Point(459, 1092)
        Me.Label_Actual_Temp43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp43.Name = "Label_Actual_Temp43"
        Me.Label_Actual_Temp43.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp43.TabIndex = 896
        Me.Label_Actual_Temp43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff36
        '
        Me.Label_Actual_Temp_Diff36.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff36.Location = New System.Drawing.Point(497, 910)
        Me.Label_Actual_Temp_Diff36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff36.Name = "Label_Actual_Temp_Diff36"
        Me.Label_Actual_Temp_Diff36.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff36.TabIndex = 889
        Me.Label_Actual_Temp_Diff36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec46
        '
        Me.Label_Actual_Dwell_Sec46.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec46.Location = New System.Drawing.Point(429, 1170)
        Me.Label_Actual_Dwell_Sec46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec46.Name = "Label_Actual_Dwell_Sec46"
        Me.Label_Actual_Dwell_Sec46.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec46.TabIndex = 899
        Me.Label_Actual_Dwell_Sec46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff35
        '
        Me.Label_Actual_Temp_Diff35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff35.Location = New System.Drawing.Point(497, 884)
        Me.Label_Actual_Temp_Diff35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff35.Name = "Label_Actual_Temp_Diff35"
        Me.Label_Actual_Temp_Diff35.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff35.TabIndex = 888
        Me.Label_Actual_Temp_Diff35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp42
        '
        Me.Label_Actual_Temp42.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp42.Location = New System.Drawing.Point(459, 1066)
        Me.Label_Actual_Temp42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp42.Name = "Label_Actual_Temp42"
        Me.Label_Actual_Temp42.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp42.TabIndex = 895
        Me.Label_Actual_Temp42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff34
        '
        Me.Label_Actual_Temp_Diff34.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff34.Location = New System.Drawing.Point(497, 858)
        Me.Label_Actual_Temp_Diff34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff34.Name = "Label_Actual_Temp_Diff34"
        Me.Label_Actual_Temp_Diff34.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff34.TabIndex = 887
        Me.Label_Actual_Temp_Diff34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp49
        '
        Me.Label_Pre_Temp49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp49.Location = New System.Drawing.Point(274, 1248)
        Me.Label_Pre_Temp49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp49.Name = "Label_Pre_Temp49"
        Me.Label_Pre_Temp49.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp49.TabIndex = 902
        Me.Label_Pre_Temp49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff33
        '
        Me.Label_Actual_Temp_Diff33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff33.Location = New System.Drawing.Point(497, 832)
        Me.Label_Actual_Temp_Diff33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff33.Name = "Label_Actual_Temp_Diff33"
        Me.Label_Actual_Temp_Diff33.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff33.TabIndex = 886
        Me.Label_Actual_Temp_Diff33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp41
        '
        Me.Label_Actual_Temp41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp41.Location = New System.Drawing.Point(459, 1040)
        Me.Label_Actual_Temp41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp41.Name = "Label_Actual_Temp41"
        Me.Label_Actual_Temp41.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp41.TabIndex = 894
        Me.Label_Actual_Temp41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff32
        '
        Me.Label_Actual_Temp_Diff32.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff32.Location = New System.Drawing.Point(497, 806)
        Me.Label_Actual_Temp_Diff32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff32.Name = "Label_Actual_Temp_Diff32"
        Me.Label_Actual_Temp_Diff32.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff32.TabIndex = 885
        Me.Label_Actual_Temp_Diff32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec45
        '
        Me.Label_Actual_Dwell_Sec45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec45.Location = New System.Drawing.Point(429, 1144)
        Me.Label_Actual_Dwell_Sec45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec45.Name = "Label_Actual_Dwell_Sec45"
        Me.Label_Actual_Dwell_Sec45.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec45.TabIndex = 898
        Me.Label_Actual_Dwell_Sec45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff31
        '
        Me.Label_Actual_Temp_Diff31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff31.Location = New System.Drawing.Point(497, 780)
        Me.Label_Actual_Temp_Diff31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff31.Name = "Label_Actual_Temp_Diff31"
        Me.Label_Actual_Temp_Diff31.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff31.TabIndex = 884
        Me.Label_Actual_Temp_Diff31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp40
        '
        Me.Label_Actual_Temp40.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp40.Location = New System.Drawing.Point(459, 1014)
        Me.Label_Actual_Temp40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp40.Name = "Label_Actual_Temp40"
        Me.Label_Actual_Temp40.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp40.TabIndex = 893
        Me.Label_Actual_Temp40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff30
        '
        Me.Label_Actual_Temp_Diff30.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff30.Location = New System.Drawing.Point(497, 754)
        Me.Label_Actual_Temp_Diff30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff30.Name = "Label_Actual_Temp_Diff30"
        Me.Label_Actual_Temp_Diff30.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff30.TabIndex = 883
        Me.Label_Actual_Temp_Diff30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min47
        '
        Me.Label_Actual_Dwell_Min47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min47.Location = New System.Drawing.Point(379, 1196)
        Me.Label_Actual_Dwell_Min47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min47.Name = "Label_Actual_Dwell_Min47"
        Me.Label_Actual_Dwell_Min47.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min47.TabIndex = 900
        Me.Label_Actual_Dwell_Min47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff29
        '
        Me.Label_Actual_Temp_Diff29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff29.Location = New System.Drawing.Point(497, 728)
        Me.Label_Actual_Temp_Diff29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff29.Name = "Label_Actual_Temp_Diff29"
        Me.Label_Actual_Temp_Diff29.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff29.TabIndex = 882
        Me.Label_Actual_Temp_Diff29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp39
        '
        Me.Label_Actual_Temp39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp39.Location = New System.Drawing.Point(459, 988)
        Me.Label_Actual_Temp39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp39.Name = "Label_Actual_Temp39"
        Me.Label_Actual_Temp39.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp39.TabIndex = 892
        Me.Label_Actual_Temp39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff28
        '
        Me.Label_Actual_Temp_Diff28.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff28.Location = New System.Drawing.Point(497, 702)
        Me.Label_Actual_Temp_Diff28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff28.Name = "Label_Actual_Temp_Diff28"
        Me.Label_Actual_Temp_Diff28.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff28.TabIndex = 881
        Me.Label_Actual_Temp_Diff28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec44
        '
        Me.Label_Actual_Dwell_Sec44.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec44.Location = New System.Drawing.Point(429, 1118)
        Me.Label_Actual_Dwell_Sec44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec44.Name = "Label_Actual_Dwell_Sec44"
        Me.Label_Actual_Dwell_Sec44.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec44.TabIndex = 897
        Me.Label_Actual_Dwell_Sec44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff27
        '
        Me.Label_Actual_Temp_Diff27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff27.Location = New System.Drawing.Point(497, 676)
        Me.Label_Actual_Temp_Diff27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff27.Name = "Label_Actual_Temp_Diff27"
        Me.Label_Actual_Temp_Diff27.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff27.TabIndex = 880
        Me.Label_Actual_Temp_Diff27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp38
        '
        Me.Label_Actual_Temp38.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp38.Location = New System.Drawing.Point(459, 962)
        Me.Label_Actual_Temp38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp38.Name = "Label_Actual_Temp38"
        Me.Label_Actual_Temp38.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp38.TabIndex = 891
        Me.Label_Actual_Temp38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff26
        '
        Me.Label_Actual_Temp_Diff26.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff26.Location = New System.Drawing.Point(497, 650)
        Me.Label_Actual_Temp_Diff26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff26.Name = "Label_Actual_Temp_Diff26"
        Me.Label_Actual_Temp_Diff26.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff26.TabIndex = 879
        Me.Label_Actual_Temp_Diff26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp48
        '
        Me.Label_Actual_Dp48.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp48.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp48.Location = New System.Drawing.Point(329, 1222)
        Me.Label_Actual_Dp48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp48.Name = "Label_Actual_Dp48"
        Me.Label_Actual_Dp48.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp48.TabIndex = 901
        Me.Label_Actual_Dp48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff25
        '
        Me.Label_Actual_Temp_Diff25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff25.Location = New System.Drawing.Point(497, 624)
        Me.Label_Actual_Temp_Diff25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff25.Name = "Label_Actual_Temp_Diff25"
        Me.Label_Actual_Temp_Diff25.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff25.TabIndex = 878
        Me.Label_Actual_Temp_Diff25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp37
        '
        Me.Label_Actual_Temp37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp37.Location = New System.Drawing.Point(459, 936)
        Me.Label_Actual_Temp37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp37.Name = "Label_Actual_Temp37"
        Me.Label_Actual_Temp37.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp37.TabIndex = 890
        Me.Label_Actual_Temp37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff24
        '
        Me.Label_Actual_Temp_Diff24.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff24.Location = New System.Drawing.Point(497, 598)
        Me.Label_Actual_Temp_Diff24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff24.Name = "Label_Actual_Temp_Diff24"
        Me.Label_Actual_Temp_Diff24.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff24.TabIndex = 877
        Me.Label_Actual_Temp_Diff24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec43
        '
        Me.Label_Actual_Dwell_Sec43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec43.Location = New System.Drawing.Point(429, 1092)
        Me.Label_Actual_Dwell_Sec43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec43.Name = "Label_Actual_Dwell_Sec43"
        Me.Label_Actual_Dwell_Sec43.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec43.TabIndex = 896
        Me.Label_Actual_Dwell_Sec43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff23
        '
        Me.Label_Actual_Temp_Diff23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff23.Location = New System.Drawing.Point(497, 572)
        Me.Label_Actual_Temp_Diff23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff23.Name = "Label_Actual_Temp_Diff23"
        Me.Label_Actual_Temp_Diff23.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff23.TabIndex = 876
        Me.Label_Actual_Temp_Diff23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp36
        '
        Me.Label_Actual_Temp36.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp36.Location = New System.Drawing.Point(459, 910)
        Me.Label_Actual_Temp36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp36.Name = "Label_Actual_Temp36"
        Me.Label_Actual_Temp36.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp36.TabIndex = 889
        Me.Label_Actual_Temp36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff22
        '
        Me.Label_Actual_Temp_Diff22.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff22.Location = New System.Drawing.Point(497, 546)
        Me.Label_Actual_Temp_Diff22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff22.Name = "Label_Actual_Temp_Diff22"
        Me.Label_Actual_Temp_Diff22.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff22.TabIndex = 875
        Me.Label_Actual_Temp_Diff22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min46
        '
        Me.Label_Actual_Dwell_Min46.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min46.Location = New System.Drawing.Point(379, 1170)
        Me.Label_Actual_Dwell_Min46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min46.Name = "Label_Actual_Dwell_Min46"
        Me.Label_Actual_Dwell_Min46.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min46.TabIndex = 899
        Me.Label_Actual_Dwell_Min46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff21
        '
        Me.Label_Actual_Temp_Diff21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff21.Location = New System.Drawing.Point(497, 520)
        Me.Label_Actual_Temp_Diff21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff21.Name = "Label_Actual_Temp_Diff21"
        Me.Label_Actual_Temp_Diff21.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff21.TabIndex = 874
        Me.Label_Actual_Temp_Diff21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp35
        '
        Me.Label_Actual_Temp35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp35.Location = New System.Drawing.Point(459, 884)
        Me.Label_Actual_Temp35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp35.Name = "Label_Actual_Temp35"
        Me.Label_Actual_Temp35.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp35.TabIndex = 888
        Me.Label_Actual_Temp35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff20
        '
        Me.Label_Actual_Temp_Diff20.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff20.Location = New System.Drawing.Point(497, 494)
        Me.Label_Actual_Temp_Diff20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff20.Name = "Label_Actual_Temp_Diff20"
        Me.Label_Actual_Temp_Diff20.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff20.TabIndex = 873
        Me.Label_Actual_Temp_Diff20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec42
        '
        Me.Label_Actual_Dwell_Sec42.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec42.Location = New System.Drawing.Point(429, 1066)
        Me.Label_Actual_Dwell_Sec42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec42.Name = "Label_Actual_Dwell_Sec42"
        Me.Label_Actual_Dwell_Sec42.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec42.TabIndex = 895
        Me.Label_Actual_Dwell_Sec42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff19
        '
        Me.Label_Actual_Temp_Diff19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff19.Location = New System.Drawing.Point(497, 468)
        Me.Label_Actual_Temp_Diff19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff19.Name = "Label_Actual_Temp_Diff19"
        Me.Label_Actual_Temp_Diff19.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff19.TabIndex = 872
        Me.Label_Actual_Temp_Diff19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp34
        '
        Me.Label_Actual_Temp34.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp34.Location = New System.Drawing.Point(459, 858)
        Me.Label_Actual_Temp34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp34.Name = "Label_Actual_Temp34"
        Me.Label_Actual_Temp34.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp34.TabIndex = 887
        Me.Label_Actual_Temp34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff18
        '
        Me.Label_Actual_Temp_Diff18.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff18.Location = New System.Drawing.Point(497, 442)
        Me.Label_Actual_Temp_Diff18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff18.Name = "Label_Actual_Temp_Diff18"
        Me.Label_Actual_Temp_Diff18.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff18.TabIndex = 871
        Me.Label_Actual_Temp_Diff18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp49
        '
        Me.Label_Pre_Dp49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
End Class
