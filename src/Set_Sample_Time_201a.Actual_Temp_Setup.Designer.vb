Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Label_Pre_Dp49
        '
        Me.Label_Pre_Dp49.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp49.Location = New System.Drawing.Point(114, 1248)
        Me.Label_Pre_Dp49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp49.Name = "Label_Pre_Dp49"
        Me.Label_Pre_Dp49.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp49.TabIndex = 902
        Me.Label_Pre_Dp49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff17
        '
        Me.Label_Actual_Temp_Diff17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff17.Location = New System.Drawing.Point(497, 416)
        Me.Label_Actual_Temp_Diff17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff17.Name = "Label_Actual_Temp_Diff17"
        Me.Label_Actual_Temp_Diff17.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff17.TabIndex = 870
        Me.Label_Actual_Temp_Diff17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp33
        '
        Me.Label_Actual_Temp33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp33.Location = New System.Drawing.Point(459, 832)
        Me.Label_Actual_Temp33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp33.Name = "Label_Actual_Temp33"
        Me.Label_Actual_Temp33.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp33.TabIndex = 886
        Me.Label_Actual_Temp33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff16
        '
        Me.Label_Actual_Temp_Diff16.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff16.Location = New System.Drawing.Point(497, 390)
        Me.Label_Actual_Temp_Diff16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff16.Name = "Label_Actual_Temp_Diff16"
        Me.Label_Actual_Temp_Diff16.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff16.TabIndex = 869
        Me.Label_Actual_Temp_Diff16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec41
        '
        Me.Label_Actual_Dwell_Sec41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec41.Location = New System.Drawing.Point(429, 1040)
        Me.Label_Actual_Dwell_Sec41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec41.Name = "Label_Actual_Dwell_Sec41"
        Me.Label_Actual_Dwell_Sec41.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec41.TabIndex = 894
        Me.Label_Actual_Dwell_Sec41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff15
        '
        Me.Label_Actual_Temp_Diff15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff15.Location = New System.Drawing.Point(497, 364)
        Me.Label_Actual_Temp_Diff15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff15.Name = "Label_Actual_Temp_Diff15"
        Me.Label_Actual_Temp_Diff15.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff15.TabIndex = 868
        Me.Label_Actual_Temp_Diff15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp32
        '
        Me.Label_Actual_Temp32.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp32.Location = New System.Drawing.Point(459, 806)
        Me.Label_Actual_Temp32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp32.Name = "Label_Actual_Temp32"
        Me.Label_Actual_Temp32.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp32.TabIndex = 885
        Me.Label_Actual_Temp32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff14
        '
        Me.Label_Actual_Temp_Diff14.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff14.Location = New System.Drawing.Point(497, 338)
        Me.Label_Actual_Temp_Diff14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff14.Name = "Label_Actual_Temp_Diff14"
        Me.Label_Actual_Temp_Diff14.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff14.TabIndex = 867
        Me.Label_Actual_Temp_Diff14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min45
        '
        Me.Label_Actual_Dwell_Min45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min45.Location = New System.Drawing.Point(379, 1144)
        Me.Label_Actual_Dwell_Min45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min45.Name = "Label_Actual_Dwell_Min45"
        Me.Label_Actual_Dwell_Min45.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min45.TabIndex = 898
        Me.Label_Actual_Dwell_Min45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff13
        '
        Me.Label_Actual_Temp_Diff13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff13.Location = New System.Drawing.Point(497, 312)
        Me.Label_Actual_Temp_Diff13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff13.Name = "Label_Actual_Temp_Diff13"
        Me.Label_Actual_Temp_Diff13.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff13.TabIndex = 866
        Me.Label_Actual_Temp_Diff13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp31
        '
        Me.Label_Actual_Temp31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp31.Location = New System.Drawing.Point(459, 780)
        Me.Label_Actual_Temp31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp31.Name = "Label_Actual_Temp31"
        Me.Label_Actual_Temp31.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp31.TabIndex = 884
        Me.Label_Actual_Temp31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff12
        '
        Me.Label_Actual_Temp_Diff12.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff12.Location = New System.Drawing.Point(497, 286)
        Me.Label_Actual_Temp_Diff12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff12.Name = "Label_Actual_Temp_Diff12"
        Me.Label_Actual_Temp_Diff12.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff12.TabIndex = 865
        Me.Label_Actual_Temp_Diff12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec40
        '
        Me.Label_Actual_Dwell_Sec40.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec40.Location = New System.Drawing.Point(429, 1014)
        Me.Label_Actual_Dwell_Sec40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec40.Name = "Label_Actual_Dwell_Sec40"
        Me.Label_Actual_Dwell_Sec40.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec40.TabIndex = 893
        Me.Label_Actual_Dwell_Sec40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff11
        '
        Me.Label_Actual_Temp_Diff11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff11.Location = New System.Drawing.Point(497, 260)
        Me.Label_Actual_Temp_Diff11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff11.Name = "Label_Actual_Temp_Diff11"
        Me.Label_Actual_Temp_Diff11.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff11.TabIndex = 864
        Me.Label_Actual_Temp_Diff11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp30
        '
        Me.Label_Actual_Temp30.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp30.Location = New System.Drawing.Point(459, 754)
        Me.Label_Actual_Temp30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp30.Name = "Label_Actual_Temp30"
        Me.Label_Actual_Temp30.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp30.TabIndex = 883
        Me.Label_Actual_Temp30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff10
        '
        Me.Label_Actual_Temp_Diff10.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff10.Location = New System.Drawing.Point(497, 234)
        Me.Label_Actual_Temp_Diff10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff10.Name = "Label_Actual_Temp_Diff10"
        Me.Label_Actual_Temp_Diff10.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff10.TabIndex = 863
        Me.Label_Actual_Temp_Diff10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp47
        '
        Me.Label_Actual_Dp47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp47.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp47.Location = New System.Drawing.Point(329, 1196)
        Me.Label_Actual_Dp47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp47.Name = "Label_Actual_Dp47"
        Me.Label_Actual_Dp47.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp47.TabIndex = 900
        Me.Label_Actual_Dp47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff9
        '
        Me.Label_Actual_Temp_Diff9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff9.Location = New System.Drawing.Point(497, 208)
        Me.Label_Actual_Temp_Diff9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff9.Name = "Label_Actual_Temp_Diff9"
        Me.Label_Actual_Temp_Diff9.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff9.TabIndex = 862
        Me.Label_Actual_Temp_Diff9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp29
        '
        Me.Label_Actual_Temp29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp29.Location = New System.Drawing.Point(459, 728)
        Me.Label_Actual_Temp29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp29.Name = "Label_Actual_Temp29"
        Me.Label_Actual_Temp29.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp29.TabIndex = 882
        Me.Label_Actual_Temp29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff8
        '
        Me.Label_Actual_Temp_Diff8.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff8.Location = New System.Drawing.Point(497, 182)
        Me.Label_Actual_Temp_Diff8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff8.Name = "Label_Actual_Temp_Diff8"
        Me.Label_Actual_Temp_Diff8.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff8.TabIndex = 861
        Me.Label_Actual_Temp_Diff8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec39
        '
        Me.Label_Actual_Dwell_Sec39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec39.Location = New System.Drawing.Point(429, 988)
        Me.Label_Actual_Dwell_Sec39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec39.Name = "Label_Actual_Dwell_Sec39"
        Me.Label_Actual_Dwell_Sec39.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec39.TabIndex = 892
        Me.Label_Actual_Dwell_Sec39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff7
        '
        Me.Label_Actual_Temp_Diff7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff7.Location = New System.Drawing.Point(497, 156)
        Me.Label_Actual_Temp_Diff7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff7.Name = "Label_Actual_Temp_Diff7"
        Me.Label_Actual_Temp_Diff7.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff7.TabIndex = 860
        Me.Label_Actual_Temp_Diff7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp28
        '
        Me.Label_Actual_Temp28.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp28.Location = New System.Drawing.Point(459, 702)
        Me.Label_Actual_Temp28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp28.Name = "Label_Actual_Temp28"
        Me.Label_Actual_Temp28.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp28.TabIndex = 881
        Me.Label_Actual_Temp28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff6
        '
        Me.Label_Actual_Temp_Diff6.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff6.Location = New System.Drawing.Point(497, 130)
        Me.Label_Actual_Temp_Diff6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff6.Name = "Label_Actual_Temp_Diff6"
        Me.Label_Actual_Temp_Diff6.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff6.TabIndex = 859
        Me.Label_Actual_Temp_Diff6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min44
        '
        Me.Label_Actual_Dwell_Min44.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min44.Location = New System.Drawing.Point(379, 1118)
        Me.Label_Actual_Dwell_Min44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min44.Name = "Label_Actual_Dwell_Min44"
        Me.Label_Actual_Dwell_Min44.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min44.TabIndex = 897
        Me.Label_Actual_Dwell_Min44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff5
        '
        Me.Label_Actual_Temp_Diff5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff5.Location = New System.Drawing.Point(497, 104)
        Me.Label_Actual_Temp_Diff5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff5.Name = "Label_Actual_Temp_Diff5"
        Me.Label_Actual_Temp_Diff5.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff5.TabIndex = 858
        Me.Label_Actual_Temp_Diff5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp27
        '
        Me.Label_Actual_Temp27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp27.Location = New System.Drawing.Point(459, 676)
        Me.Label_Actual_Temp27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp27.Name = "Label_Actual_Temp27"
        Me.Label_Actual_Temp27.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp27.TabIndex = 880
        Me.Label_Actual_Temp27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff4
        '
        Me.Label_Actual_Temp_Diff4.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff4.Location = New System.Drawing.Point(497, 78)
        Me.Label_Actual_Temp_Diff4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff4.Name = "Label_Actual_Temp_Diff4"
        Me.Label_Actual_Temp_Diff4.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff4.TabIndex = 857
        Me.Label_Actual_Temp_Diff4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec38
        '
        Me.Label_Actual_Dwell_Sec38.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec38.Location = New System.Drawing.Point(429, 962)
        Me.Label_Actual_Dwell_Sec38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec38.Name = "Label_Actual_Dwell_Sec38"
        Me.Label_Actual_Dwell_Sec38.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec38.TabIndex = 891
        Me.Label_Actual_Dwell_Sec38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff3
        '
        Me.Label_Actual_Temp_Diff3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff3.Location = New System.Drawing.Point(497, 52)
        Me.Label_Actual_Temp_Diff3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff3.Name = "Label_Actual_Temp_Diff3"
        Me.Label_Actual_Temp_Diff3.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff3.TabIndex = 856
        Me.Label_Actual_Temp_Diff3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp26
        '
        Me.Label_Actual_Temp26.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp26.Location = New System.Drawing.Point(459, 650)
        Me.Label_Actual_Temp26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp26.Name = "Label_Actual_Temp26"
        Me.Label_Actual_Temp26.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp26.TabIndex = 879
        Me.Label_Actual_Temp26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff2
        '
        Me.Label_Actual_Temp_Diff2.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff2.Location = New System.Drawing.Point(497, 26)
        Me.Label_Actual_Temp_Diff2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff2.Name = "Label_Actual_Temp_Diff2"
        Me.Label_Actual_Temp_Diff2.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff2.TabIndex = 855
        Me.Label_Actual_Temp_Diff2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp48
        '
        Me.Label_Pre_Temp48.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp48.Location = New System.Drawing.Point(274, 1222)
        Me.Label_Pre_Temp48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp48.Name = "Label_Pre_Temp48"
        Me.Label_Pre_Temp48.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp48.TabIndex = 901
        Me.Label_Pre_Temp48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff1
        '
        Me.Label_Actual_Temp_Diff1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff1.Location = New System.Drawing.Point(497, 0)
        Me.Label_Actual_Temp_Diff1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff1.Name = "Label_Actual_Temp_Diff1"
        Me.Label_Actual_Temp_Diff1.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff1.TabIndex = 854
        Me.Label_Actual_Temp_Diff1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp25
        '
        Me.Label_Actual_Temp25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp25.Location = New System.Drawing.Point(459, 624)
        Me.Label_Actual_Temp25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp25.Name = "Label_Actual_Temp25"
        Me.Label_Actual_Temp25.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp25.TabIndex = 878
        Me.Label_Actual_Temp25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec37
        '
        Me.Label_Actual_Dwell_Sec37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec37.Location = New System.Drawing.Point(429, 936)
        Me.Label_Actual_Dwell_Sec37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec37.Name = "Label_Actual_Dwell_Sec37"
        Me.Label_Actual_Dwell_Sec37.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec37.TabIndex = 890
        Me.Label_Actual_Dwell_Sec37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp24
        '
        Me.Label_Actual_Temp24.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp24.Location = New System.Drawing.Point(459, 598)
        Me.Label_Actual_Temp24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp24.Name = "Label_Actual_Temp24"
        Me.Label_Actual_Temp24.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp24.TabIndex = 877
        Me.Label_Actual_Temp24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min43
        '
        Me.Label_Actual_Dwell_Min43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min43.Location = New System.Drawing.Point(379, 1092)
        Me.Label_Actual_Dwell_Min43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min43.Name = "Label_Actual_Dwell_Min43"
        Me.Label_Actual_Dwell_Min43.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min43.TabIndex = 896
        Me.Label_Actual_Dwell_Min43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp23
        '
        Me.Label_Actual_Temp23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp23.Location = New System.Drawing.Point(459, 572)
        Me.Label_Actual_Temp23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp23.Name = "Label_Actual_Temp23"
        Me.Label_Actual_Temp23.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp23.TabIndex = 876
        Me.Label_Actual_Temp23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec36
        '
        Me.Label_Actual_Dwell_Sec36.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec36.Location = New System.Drawing.Point(429, 910)
        Me.Label_Actual_Dwell_Sec36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec36.Name = "Label_Actual_Dwell_Sec36"
        Me.Label_Actual_Dwell_Sec36.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec36.TabIndex = 889
        Me.Label_Actual_Dwell_Sec36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp22
        '
        Me.Label_Actual_Temp22.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp22.Location = New System.Drawing.Point(459, 546)
        Me.Label_Actual_Temp22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp22.Name = "Label_Actual_Temp22"
        Me.Label_Actual_Temp22.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp22.TabIndex = 875
        Me.Label_Actual_Temp22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp46
        '
        Me.Label_Actual_Dp46.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp46.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp46.Location = New System.Drawing.Point(329, 1170)
        Me.Label_Actual_Dp46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp46.Name = "Label_Actual_Dp46"
        Me.Label_Actual_Dp46.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp46.TabIndex = 899
        Me.Label_Actual_Dp46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp21
        '
        Me.Label_Actual_Temp21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp21.Location = New System.Drawing.Point(459, 520)
        Me.Label_Actual_Temp21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp21.Name = "Label_Actual_Temp21"
        Me.Label_Actual_Temp21.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp21.TabIndex = 874
        Me.Label_Actual_Temp21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec35
        '
        Me.Label_Actual_Dwell_Sec35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec35.Location = New System.Drawing.Point(429, 884)
        Me.Label_Actual_Dwell_Sec35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec35.Name = "Label_Actual_Dwell_Sec35"
        Me.Label_Actual_Dwell_Sec35.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec35.TabIndex = 888
        Me.Label_Actual_Dwell_Sec35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp20
        '
        Me.Label_Actual_Temp20.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp20.Location = New System.Drawing.Point(459, 494)
        Me.Label_Actual_Temp20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp20.Name = "Label_Actual_Temp20"
        Me.Label_Actual_Temp20.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp20.TabIndex = 873
        Me.Label_Actual_Temp20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min42
        '
        Me.Label_Actual_Dwell_Min42.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min42.Location = New System.Drawing.Point(379, 1066)
        Me.Label_Actual_Dwell_Min42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min42.Name = "Label_Actual_Dwell_Min42"
        Me.Label_Actual_Dwell_Min42.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min42.TabIndex = 895
        Me.Label_Actual_Dwell_Min42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp19
        '
        Me.Label_Actual_Temp19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp19.Location = New System.Drawing.Point(459, 468)
        Me.Label_Actual_Temp19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp19.Name = "Label_Actual_Temp19"
        Me.Label_Actual_Temp19.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp19.TabIndex = 872
        Me.Label_Actual_Temp19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec34
        '
        Me.Label_Actual_Dwell_Sec34.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Sec34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec34.Location = New System.Drawing.Point(429, 858)
        Me.Label_Actual_Dwell_Sec34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec34.Name = "Label_Actual_Dwell_Sec34"
        Me.Label_Actual_Dwell_Sec34.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec34.TabIndex = 887
        Me.Label_Actual_Dwell_Sec34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp18
        '
        Me.Label_Actual_Temp18.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp18.Location = New System.Drawing.Point(459, 442)
        Me.Label_Actual_Temp18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp18.Name = "Label_Actual_Temp18"
        Me.Label_Actual_Temp18.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp18.TabIndex = 871
        Me.Label_Actual_Temp18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT49
        '
        Me.Label_POINT49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT49.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT49.Location = New System.Drawing.Point(78, 1248)
        Me.Label_POINT49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT49.Name = "Label_POINT49"
        Me.Label_POINT49.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT49.TabIndex = 902
        Me.Label_POINT49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp17
        '
        Me.Label_Actual_Temp17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp17.Location = New System.Drawing.Point(459, 416)
        Me.Label_Actual_Temp17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp17.Name = "Label_Actual_Temp17"
        Me.Label_Actual_Temp17.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp17.TabIndex = 870
        Me.Label_Actual_Temp17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec33
        '
        Me.Label_Actual_Dwell_Sec33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec33.Location = New System.Drawing.Point(429, 832)
        Me.Label_Actual_Dwell_Sec33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec33.Name = "Label_Actual_Dwell_Sec33"
        Me.Label_Actual_Dwell_Sec33.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec33.TabIndex = 886
        Me.Label_Actual_Dwell_Sec33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp16
        '
        Me.Label_Actual_Temp16.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp16.Location = New System.Drawing.Point(459, 390)
        Me.Label_Actual_Temp16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp16.Name = "Label_Actual_Temp16"
        Me.Label_Actual_Temp16.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp16.TabIndex = 869
        Me.Label_Actual_Temp16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min41
        '
        Me.Label_Actual_Dwell_Min41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min41.Location = New System.Drawing.Point(379, 1040)
        Me.Label_Actual_Dwell_Min41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min41.Name = "Label_Actual_Dwell_Min41"
        Me.Label_Actual_Dwell_Min41.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min41.TabIndex = 894
        Me.Label_Actual_Dwell_Min41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp15
        '
        Me.Label_Actual_Temp15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp15.Location = New System.Drawing.Point(459, 364)
        Me.Label_Actual_Temp15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp15.Name = "Label_Actual_Temp15"
        Me.Label_Actual_Temp15.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp15.TabIndex = 868
        Me.Label_Actual_Temp15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec32
        '
        Me.Label_Actual_Dwell_Sec32.BackColor = System.Drawing.Color.White
    End Sub

End Class
