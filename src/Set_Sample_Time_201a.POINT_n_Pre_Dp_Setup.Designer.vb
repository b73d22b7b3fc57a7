Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        'Label_POINT34
        '
        Me.Label_POINT34.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT34.TabIndex = 887
        Me.Label_POINT34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp18
        '
        Me.Label_Pre_Dp18.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp18.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp18.Location = New System.Drawing.Point(114, 442)
        Me.Label_Pre_Dp18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp18.Name = "Label_Pre_Dp18"
        Me.Label_Pre_Dp18.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp18.TabIndex = 871
        Me.Label_Pre_Dp18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp17
        '
        Me.Label_Pre_Dp17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp17.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp17.Location = New System.Drawing.Point(114, 416)
        Me.Label_Pre_Dp17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp17.Name = "Label_Pre_Dp17"
        Me.Label_Pre_Dp17.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp17.TabIndex = 870
        Me.Label_Pre_Dp17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT33
        '
        Me.Label_POINT33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT33.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT33.Location = New System.Drawing.Point(78, 832)
        Me.Label_POINT33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT33.Name = "Label_POINT33"
        Me.Label_POINT33.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT33.TabIndex = 886
        Me.Label_POINT33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp16
        '
        Me.Label_Pre_Dp16.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp16.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp16.Location = New System.Drawing.Point(114, 390)
        Me.Label_Pre_Dp16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp16.Name = "Label_Pre_Dp16"
        Me.Label_Pre_Dp16.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp16.TabIndex = 869
        Me.Label_Pre_Dp16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT41
        '
        Me.Label_PORT41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT41.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT41.Location = New System.Drawing.Point(42, 1040)
        Me.Label_PORT41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT41.Name = "Label_PORT41"
        Me.Label_PORT41.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT41.TabIndex = 894
        Me.Label_PORT41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp15
        '
        Me.Label_Pre_Dp15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp15.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp15.Location = New System.Drawing.Point(114, 364)
        Me.Label_Pre_Dp15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp15.Name = "Label_Pre_Dp15"
        Me.Label_Pre_Dp15.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp15.TabIndex = 868
        Me.Label_Pre_Dp15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT32
        '
        Me.Label_POINT32.BackColor = System.Drawing.Color.White
        Me.Label_POINT32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT32.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT32.Location = New System.Drawing.Point(78, 806)
        Me.Label_POINT32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT32.Name = "Label_POINT32"
        Me.Label_POINT32.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT32.TabIndex = 885
        Me.Label_POINT32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp14
        '
        Me.Label_Pre_Dp14.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp14.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp14.Location = New System.Drawing.Point(114, 338)
        Me.Label_Pre_Dp14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp14.Name = "Label_Pre_Dp14"
        Me.Label_Pre_Dp14.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp14.TabIndex = 867
        Me.Label_Pre_Dp14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp13
        '
        Me.Label_Pre_Dp13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp13.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp13.Location = New System.Drawing.Point(114, 312)
        Me.Label_Pre_Dp13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp13.Name = "Label_Pre_Dp13"
        Me.Label_Pre_Dp13.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp13.TabIndex = 866
        Me.Label_Pre_Dp13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT31
        '
        Me.Label_POINT31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT31.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT31.Location = New System.Drawing.Point(78, 780)
        Me.Label_POINT31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT31.Name = "Label_POINT31"
        Me.Label_POINT31.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT31.TabIndex = 884
        Me.Label_POINT31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp12
        '
        Me.Label_Pre_Dp12.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp12.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp12.Location = New System.Drawing.Point(114, 286)
        Me.Label_Pre_Dp12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp12.Name = "Label_Pre_Dp12"
        Me.Label_Pre_Dp12.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp12.TabIndex = 865
        Me.Label_Pre_Dp12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT40
        '
        Me.Label_PORT40.BackColor = System.Drawing.Color.White
        Me.Label_PORT40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT40.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT40.Location = New System.Drawing.Point(42, 1014)
        Me.Label_PORT40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT40.Name = "Label_PORT40"
        Me.Label_PORT40.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT40.TabIndex = 893
        Me.Label_PORT40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp11
        '
        Me.Label_Pre_Dp11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp11.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp11.Location = New System.Drawing.Point(114, 260)
        Me.Label_Pre_Dp11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp11.Name = "Label_Pre_Dp11"
        Me.Label_Pre_Dp11.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp11.TabIndex = 864
        Me.Label_Pre_Dp11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT30
        '
        Me.Label_POINT30.BackColor = System.Drawing.Color.White
        Me.Label_POINT30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT30.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT30.Location = New System.Drawing.Point(78, 754)
        Me.Label_POINT30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT30.Name = "Label_POINT30"
        Me.Label_POINT30.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT30.TabIndex = 883
        Me.Label_POINT30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp10
        '
        Me.Label_Pre_Dp10.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp10.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp10.Location = New System.Drawing.Point(114, 234)
        Me.Label_Pre_Dp10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp10.Name = "Label_Pre_Dp10"
        Me.Label_Pre_Dp10.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp10.TabIndex = 863
        Me.Label_Pre_Dp10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp9
        '
        Me.Label_Pre_Dp9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp9.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp9.Location = New System.Drawing.Point(114, 208)
        Me.Label_Pre_Dp9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp9.Name = "Label_Pre_Dp9"
        Me.Label_Pre_Dp9.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp9.TabIndex = 862
        Me.Label_Pre_Dp9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT29
        '
        Me.Label_POINT29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT29.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT29.Location = New System.Drawing.Point(78, 728)
        Me.Label_POINT29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT29.Name = "Label_POINT29"
        Me.Label_POINT29.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT29.TabIndex = 882
        Me.Label_POINT29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp8
        '
        Me.Label_Pre_Dp8.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp8.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp8.Location = New System.Drawing.Point(114, 182)
        Me.Label_Pre_Dp8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp8.Name = "Label_Pre_Dp8"
        Me.Label_Pre_Dp8.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp8.TabIndex = 861
        Me.Label_Pre_Dp8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT39
        '
        Me.Label_PORT39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT39.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT39.Location = New System.Drawing.Point(42, 988)
        Me.Label_PORT39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT39.Name = "Label_PORT39"
        Me.Label_PORT39.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT39.TabIndex = 892
        Me.Label_PORT39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp7
        '
        Me.Label_Pre_Dp7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp7.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp7.Location = New System.Drawing.Point(114, 156)
        Me.Label_Pre_Dp7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp7.Name = "Label_Pre_Dp7"
        Me.Label_Pre_Dp7.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp7.TabIndex = 860
        Me.Label_Pre_Dp7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT28
        '
        Me.Label_POINT28.BackColor = System.Drawing.Color.White
        Me.Label_POINT28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT28.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT28.Location = New System.Drawing.Point(78, 702)
        Me.Label_POINT28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT28.Name = "Label_POINT28"
        Me.Label_POINT28.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT28.TabIndex = 881
        Me.Label_POINT28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp6
        '
        Me.Label_Pre_Dp6.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp6.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp6.Location = New System.Drawing.Point(114, 130)
        Me.Label_Pre_Dp6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp6.Name = "Label_Pre_Dp6"
        Me.Label_Pre_Dp6.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp6.TabIndex = 859
        Me.Label_Pre_Dp6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp5
        '
        Me.Label_Pre_Dp5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp5.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp5.Location = New System.Drawing.Point(114, 104)
        Me.Label_Pre_Dp5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp5.Name = "Label_Pre_Dp5"
        Me.Label_Pre_Dp5.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp5.TabIndex = 858
        Me.Label_Pre_Dp5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT27
        '
        Me.Label_POINT27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_POINT27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT27.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT27.Location = New System.Drawing.Point(78, 676)
        Me.Label_POINT27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT27.Name = "Label_POINT27"
        Me.Label_POINT27.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT27.TabIndex = 880
        Me.Label_POINT27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp4
        '
        Me.Label_Pre_Dp4.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp4.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp4.Location = New System.Drawing.Point(114, 78)
        Me.Label_Pre_Dp4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp4.Name = "Label_Pre_Dp4"
        Me.Label_Pre_Dp4.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp4.TabIndex = 857
        Me.Label_Pre_Dp4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT38
        '
        Me.Label_PORT38.BackColor = System.Drawing.Color.White
        Me.Label_PORT38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT38.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT38.Location = New System.Drawing.Point(42, 962)
        Me.Label_PORT38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT38.Name = "Label_PORT38"
        Me.Label_PORT38.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT38.TabIndex = 891
        Me.Label_PORT38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp3
        '
        Me.Label_Pre_Dp3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp3.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp3.Location = New System.Drawing.Point(114, 52)
        Me.Label_Pre_Dp3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp3.Name = "Label_Pre_Dp3"
        Me.Label_Pre_Dp3.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp3.TabIndex = 856
        Me.Label_Pre_Dp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT26
        '
        Me.Label_POINT26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_POINT26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT26.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT26.Location = New System.Drawing.Point(78, 650)
        Me.Label_POINT26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT26.Name = "Label_POINT26"
        Me.Label_POINT26.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT26.TabIndex = 879
        Me.Label_POINT26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp2
        '
        Me.Label_Pre_Dp2.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp2.Location = New System.Drawing.Point(114, 26)
        Me.Label_Pre_Dp2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp2.Name = "Label_Pre_Dp2"
        Me.Label_Pre_Dp2.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp2.TabIndex = 855
        Me.Label_Pre_Dp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp1
        '
        Me.Label_Pre_Dp1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp1.Location = New System.Drawing.Point(114, 0)
        Me.Label_Pre_Dp1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp1.Name = "Label_Pre_Dp1"
        Me.Label_Pre_Dp1.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp1.TabIndex = 854
        Me.Label_Pre_Dp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT25
        '
        Me.Label_POINT25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT25.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT25.Location = New System.Drawing.Point(78, 624)
        Me.Label_POINT25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT25.Name = "Label_POINT25"
        Me.Label_POINT25.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT25.TabIndex = 878
        Me.Label_POINT25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT37
        '
        Me.Label_PORT37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT37.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT37.Location = New System.Drawing.Point(42, 936)
        Me.Label_PORT37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT37.Name = "Label_PORT37"
        Me.Label_PORT37.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT37.TabIndex = 890
        Me.Label_PORT37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT24
        '
        Me.Label_POINT24.BackColor = System.Drawing.Color.White
        Me.Label_POINT24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT24.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT24.Location = New System.Drawing.Point(78, 598)
        Me.Label_POINT24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT24.Name = "Label_POINT24"
        Me.Label_POINT24.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT24.TabIndex = 877
        Me.Label_POINT24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT23
        '
        Me.Label_POINT23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT23.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT23.Location = New System.Drawing.Point(78, 572)
        Me.Label_POINT23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT23.Name = "Label_POINT23"
        Me.Label_POINT23.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT23.TabIndex = 876
        Me.Label_POINT23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT36
        '
        Me.Label_PORT36.BackColor = System.Drawing.Color.White
        Me.Label_PORT36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT36.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT36.Location = New System.Drawing.Point(42, 910)
        Me.Label_PORT36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT36.Name = "Label_PORT36"
        Me.Label_PORT36.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT36.TabIndex = 889
        Me.Label_PORT36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT22
        '
        Me.Label_POINT22.BackColor = System.Drawing.Color.White
        Me.Label_POINT22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT22.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT22.Location = New System.Drawing.Point(78, 546)
        Me.Label_POINT22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT22.Name = "Label_POINT22"
        Me.Label_POINT22.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT22.TabIndex = 875
        Me.Label_POINT22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT21
        '
        Me.Label_POINT21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT21.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT21.Location = New System.Drawing.Point(78, 520)
        Me.Label_POINT21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT21.Name = "Label_POINT21"
        Me.Label_POINT21.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT21.TabIndex = 874
        Me.Label_POINT21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT35
        '
        Me.Label_PORT35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT35.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT35.Location = New System.Drawing.Point(42, 884)
        Me.Label_PORT35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT35.Name = "Label_PORT35"
        Me.Label_PORT35.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT35.TabIndex = 888
        Me.Label_PORT35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT20
        '
        Me.Label_POINT20.BackColor = System.Drawing.Color.White
        Me.Label_POINT20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT20.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT20.Location = New System.Drawing.Point(78, 494)
        Me.Label_POINT20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT20.Name = "Label_POINT20"
        Me.Label_POINT20.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT20.TabIndex = 873
        Me.Label_POINT20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT19
        '
        Me.Label_POINT19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT19.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT19.Location = New System.Drawing.Point(78, 468)
        Me.Label_POINT19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT19.Name = "Label_POINT19"
        Me.Label_POINT19.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT19.TabIndex = 872
        Me.Label_POINT19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT34
        '
        Me.Label_PORT34.BackColor = System.Drawing.Color.White
        Me.Label_PORT34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT34.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT34.Location = New System.Drawing.Point(42, 858)
        Me.Label_PORT34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT34.Name = "Label_PORT34"
        Me.Label_PORT34.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT34.TabIndex = 887
        Me.Label_PORT34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT18
        '
        Me.Label_POINT18.BackColor = System.Drawing.Color.White
        Me.Label_POINT18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT18.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT18.Location = New System.Drawing.Point(78, 442)
        Me.Label_POINT18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT18.Name = "Label_POINT18"
        Me.Label_POINT18.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT18.TabIndex = 871
        Me.Label_POINT18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT17
        '
        Me.Label_POINT17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT17.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT17.Location = New System.Drawing.Point(78, 416)
        Me.Label_POINT17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT17.Name = "Label_POINT17"
        Me.Label_POINT17.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT17.TabIndex = 870
        Me.Label_POINT17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT33
        '
        Me.Label_PORT33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT33.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT33.Location = New System.Drawing.Point(42, 832)
        Me.Label_PORT33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT33.Name = "Label_PORT33"
        Me.Label_PORT33.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT33.TabIndex = 886
        Me.Label_PORT33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT16
        '
        Me.Label_POINT16.BackColor = System.Drawing.Color.White
        Me.Label_POINT16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT16.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT16.Location = New System.Drawing.Point(78, 390)
        Me.Label_POINT16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT16.Name = "Label_POINT16"
        Me.Label_POINT16.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT16.TabIndex = 869
        Me.Label_POINT16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT15
        '
        Me.Label_POINT15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT15.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT15.Location = New System.Drawing.Point(78, 364)
        Me.Label_POINT15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT15.Name = "Label_POINT15"
        Me.Label_POINT15.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT15.TabIndex = 868
        Me.Label_POINT15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT32
        '
        Me.Label_PORT32.BackColor = System.Drawing.Color.White
        Me.Label_PORT32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT32.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT32.Location = New System.Drawing.Point(42, 806)
        Me.Label_PORT32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT32.Name = "Label_PORT32"
        Me.Label_PORT32.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT32.TabIndex = 885
        Me.Label_PORT32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT14
        '
        Me.Label_POINT14.BackColor = System.Drawing.Color.White
        Me.Label_POINT14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT14.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT14.Location = New System.Drawing.Point(78, 338)
        Me.Label_POINT14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT14.Name = "Label_POINT14"
        Me.Label_POINT14.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT14.TabIndex = 867
        Me.Label_POINT14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT13
        '
        Me.Label_POINT13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT13.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT13.Location = New System.Drawing.Point(78, 312)
        Me.Label_POINT13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT13.Name = "Label_POINT13"
        Me.Label_POINT13.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT13.TabIndex = 866
        Me.Label_POINT13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT31
        '
        Me.Label_PORT31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT31.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT31.Location = New System.Drawing.Point(42, 780)
        Me.Label_PORT31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT31.Name = "Label_PORT31"
        Me.Label_PORT31.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT31.TabIndex = 884
        Me.Label_PORT31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT12
        '
        Me.Label_POINT12.BackColor = System.Drawing.Color.White
        Me.Label_POINT12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT12.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT12.Location = New System.Drawing.Point(78, 286)
        Me.Label_POINT12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT12.Name = "Label_POINT12"
        Me.Label_POINT12.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT12.TabIndex = 865
        Me.Label_POINT12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT11
        '
        Me.Label_POINT11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT11.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT11.Location = New System.Drawing.Point(78, 260)
        Me.Label_POINT11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT11.Name = "Label_POINT11"
        Me.Label_POINT11.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT11.TabIndex = 864
        Me.Label_POINT11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT30
        '
        Me.Label_PORT30.BackColor = System.Drawing.Color.White
        Me.Label_PORT30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT30.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT30.Location = New System.Drawing.Point(42, 754)
        Me.Label_PORT30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT30.Name = "Label_PORT30"
        Me.Label_PORT30.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT30.TabIndex = 883
        Me.Label_PORT30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT10
        '
        Me.Label_POINT10.BackColor = System.Drawing.Color.White
        Me.Label_POINT10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT10.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT10.Location = New System.Drawing.Point(78, 234)
        Me.Label_POINT10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT10.Name = "Label_POINT10"
        Me.Label_POINT10.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT10.TabIndex = 863
        Me.Label_POINT10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT9
        '
        Me.Label_POINT9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT9.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT9.Location = New System.Drawing.Point(78, 208)
        Me.Label_POINT9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT9.Name = "Label_POINT9"
        Me.Label_POINT9.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT9.TabIndex = 862
        Me.Label_POINT9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT29
        '
        Me.Label_PORT29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT29.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT29.Location = New System.Drawing.Point(42, 728)
        Me.Label_PORT29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT29.Name = "Label_PORT29"
        Me.Label_PORT29.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT29.TabIndex = 882
        Me.Label_PORT29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT8
        '
        Me.Label_POINT8.BackColor = System.Drawing.Color.White
        Me.Label_POINT8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT8.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT8.Location = New System.Drawing.Point(78, 182)
        Me.Label_POINT8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT8.Name = "Label_POINT8"
        Me.Label_POINT8.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT8.TabIndex = 861
        Me.Label_POINT8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT7
        '
        Me.Label_POINT7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT7.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT7.Location = New System.Drawing.Point(78, 156)
        Me.Label_POINT7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT7.Name = "Label_POINT7"
        Me.Label_POINT7.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT7.TabIndex = 860
        Me.Label_POINT7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT28
        '
        Me.Label_PORT28.BackColor = System.Drawing.Color.White
        Me.Label_PORT28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT28.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT28.Location = New System.Drawing.Point(42, 702)
        Me.Label_PORT28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT28.Name = "Label_PORT28"
        Me.Label_PORT28.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT28.TabIndex = 881
        Me.Label_PORT28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT6
        '
        Me.Label_POINT6.BackColor = System.Drawing.Color.White
        Me.Label_POINT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT6.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT6.Location = New System.Drawing.Point(78, 130)
        Me.Label_POINT6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT6.Name = "Label_POINT6"
        Me.Label_POINT6.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT6.TabIndex = 859
        Me.Label_POINT6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT5
        '
        Me.Label_POINT5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT5.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT5.Location = New System.Drawing.Point(78, 104)
    End Sub

End Class
