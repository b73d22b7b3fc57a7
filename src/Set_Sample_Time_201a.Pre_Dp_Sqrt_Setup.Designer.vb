Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label_Volume11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume11.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume11.Location = New System.Drawing.Point(552, 260)
        Me.Label_Volume11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume11.Name = "Label_Volume11"
        Me.Label_Volume11.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume11.TabIndex = 857
        Me.Label_Volume11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume7
        '
        Me.Label_Volume7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume7.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume7.Location = New System.Drawing.Point(552, 156)
        Me.Label_Volume7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume7.Name = "Label_Volume7"
        Me.Label_Volume7.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume7.TabIndex = 857
        Me.Label_Volume7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume5
        '
        Me.Label_Volume5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume5.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume5.Location = New System.Drawing.Point(552, 104)
        Me.Label_Volume5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume5.Name = "Label_Volume5"
        Me.Label_Volume5.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume5.TabIndex = 857
        Me.Label_Volume5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume3
        '
        Me.Label_Volume3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume3.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume3.Location = New System.Drawing.Point(552, 52)
        Me.Label_Volume3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume3.Name = "Label_Volume3"
        Me.Label_Volume3.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume3.TabIndex = 857
        Me.Label_Volume3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume2
        '
        Me.Label_Volume2.BackColor = System.Drawing.Color.White
        Me.Label_Volume2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume2.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume2.Location = New System.Drawing.Point(552, 26)
        Me.Label_Volume2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume2.Name = "Label_Volume2"
        Me.Label_Volume2.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume2.TabIndex = 857
        Me.Label_Volume2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt49
        '
        Me.Label_Pre_Dp_Sqrt49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt49.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt49.Location = New System.Drawing.Point(158, 1248)
        Me.Label_Pre_Dp_Sqrt49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt49.Name = "Label_Pre_Dp_Sqrt49"
        Me.Label_Pre_Dp_Sqrt49.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt49.TabIndex = 902
        Me.Label_Pre_Dp_Sqrt49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time49
        '
        Me.Label_Pre_Cal_Dwell_Time49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time49.Location = New System.Drawing.Point(219, 1248)
        Me.Label_Pre_Cal_Dwell_Time49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time49.Name = "Label_Pre_Cal_Dwell_Time49"
        Me.Label_Pre_Cal_Dwell_Time49.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time49.TabIndex = 902
        Me.Label_Pre_Cal_Dwell_Time49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt48
        '
        Me.Label_Pre_Dp_Sqrt48.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt48.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt48.Location = New System.Drawing.Point(158, 1222)
        Me.Label_Pre_Dp_Sqrt48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt48.Name = "Label_Pre_Dp_Sqrt48"
        Me.Label_Pre_Dp_Sqrt48.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt48.TabIndex = 901
        Me.Label_Pre_Dp_Sqrt48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt47
        '
        Me.Label_Pre_Dp_Sqrt47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt47.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt47.Location = New System.Drawing.Point(158, 1196)
        Me.Label_Pre_Dp_Sqrt47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt47.Name = "Label_Pre_Dp_Sqrt47"
        Me.Label_Pre_Dp_Sqrt47.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt47.TabIndex = 900
        Me.Label_Pre_Dp_Sqrt47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time48
        '
        Me.Label_Pre_Cal_Dwell_Time48.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time48.Location = New System.Drawing.Point(219, 1222)
        Me.Label_Pre_Cal_Dwell_Time48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time48.Name = "Label_Pre_Cal_Dwell_Time48"
        Me.Label_Pre_Cal_Dwell_Time48.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time48.TabIndex = 901
        Me.Label_Pre_Cal_Dwell_Time48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt46
        '
        Me.Label_Pre_Dp_Sqrt46.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt46.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt46.Location = New System.Drawing.Point(158, 1170)
        Me.Label_Pre_Dp_Sqrt46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt46.Name = "Label_Pre_Dp_Sqrt46"
        Me.Label_Pre_Dp_Sqrt46.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt46.TabIndex = 899
        Me.Label_Pre_Dp_Sqrt46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff49
        '
        Me.Label_Actual_Temp_Diff49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff49.Location = New System.Drawing.Point(497, 1248)
        Me.Label_Actual_Temp_Diff49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff49.Name = "Label_Actual_Temp_Diff49"
        Me.Label_Actual_Temp_Diff49.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff49.TabIndex = 902
        Me.Label_Actual_Temp_Diff49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt45
        '
        Me.Label_Pre_Dp_Sqrt45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt45.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt45.Location = New System.Drawing.Point(158, 1144)
        Me.Label_Pre_Dp_Sqrt45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt45.Name = "Label_Pre_Dp_Sqrt45"
        Me.Label_Pre_Dp_Sqrt45.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt45.TabIndex = 898
        Me.Label_Pre_Dp_Sqrt45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time47
        '
        Me.Label_Pre_Cal_Dwell_Time47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time47.Location = New System.Drawing.Point(219, 1196)
        Me.Label_Pre_Cal_Dwell_Time47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time47.Name = "Label_Pre_Cal_Dwell_Time47"
        Me.Label_Pre_Cal_Dwell_Time47.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time47.TabIndex = 900
        Me.Label_Pre_Cal_Dwell_Time47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt44
        '
        Me.Label_Pre_Dp_Sqrt44.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt44.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt44.Location = New System.Drawing.Point(158, 1118)
        Me.Label_Pre_Dp_Sqrt44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt44.Name = "Label_Pre_Dp_Sqrt44"
        Me.Label_Pre_Dp_Sqrt44.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt44.TabIndex = 897
        Me.Label_Pre_Dp_Sqrt44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt43
        '
        Me.Label_Pre_Dp_Sqrt43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt43.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt43.Location = New System.Drawing.Point(158, 1092)
        Me.Label_Pre_Dp_Sqrt43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt43.Name = "Label_Pre_Dp_Sqrt43"
        Me.Label_Pre_Dp_Sqrt43.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt43.TabIndex = 896
        Me.Label_Pre_Dp_Sqrt43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time46
        '
        Me.Label_Pre_Cal_Dwell_Time46.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time46.Location = New System.Drawing.Point(219, 1170)
        Me.Label_Pre_Cal_Dwell_Time46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time46.Name = "Label_Pre_Cal_Dwell_Time46"
        Me.Label_Pre_Cal_Dwell_Time46.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time46.TabIndex = 899
        Me.Label_Pre_Cal_Dwell_Time46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt42
        '
        Me.Label_Pre_Dp_Sqrt42.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt42.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt42.Location = New System.Drawing.Point(158, 1066)
        Me.Label_Pre_Dp_Sqrt42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt42.Name = "Label_Pre_Dp_Sqrt42"
        Me.Label_Pre_Dp_Sqrt42.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt42.TabIndex = 895
        Me.Label_Pre_Dp_Sqrt42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp49
        '
        Me.Label_Actual_Temp49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp49.Location = New System.Drawing.Point(459, 1248)
        Me.Label_Actual_Temp49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp49.Name = "Label_Actual_Temp49"
        Me.Label_Actual_Temp49.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp49.TabIndex = 902
        Me.Label_Actual_Temp49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt41
        '
        Me.Label_Pre_Dp_Sqrt41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt41.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt41.Location = New System.Drawing.Point(158, 1040)
        Me.Label_Pre_Dp_Sqrt41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt41.Name = "Label_Pre_Dp_Sqrt41"
        Me.Label_Pre_Dp_Sqrt41.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt41.TabIndex = 894
        Me.Label_Pre_Dp_Sqrt41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time45
        '
        Me.Label_Pre_Cal_Dwell_Time45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time45.Location = New System.Drawing.Point(219, 1144)
        Me.Label_Pre_Cal_Dwell_Time45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time45.Name = "Label_Pre_Cal_Dwell_Time45"
        Me.Label_Pre_Cal_Dwell_Time45.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time45.TabIndex = 898
        Me.Label_Pre_Cal_Dwell_Time45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt40
        '
        Me.Label_Pre_Dp_Sqrt40.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt40.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt40.Location = New System.Drawing.Point(158, 1014)
        Me.Label_Pre_Dp_Sqrt40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt40.Name = "Label_Pre_Dp_Sqrt40"
        Me.Label_Pre_Dp_Sqrt40.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt40.TabIndex = 893
        Me.Label_Pre_Dp_Sqrt40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt39
        '
        Me.Label_Pre_Dp_Sqrt39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt39.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt39.Location = New System.Drawing.Point(158, 988)
        Me.Label_Pre_Dp_Sqrt39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt39.Name = "Label_Pre_Dp_Sqrt39"
        Me.Label_Pre_Dp_Sqrt39.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt39.TabIndex = 892
        Me.Label_Pre_Dp_Sqrt39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time44
        '
        Me.Label_Pre_Cal_Dwell_Time44.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time44.Location = New System.Drawing.Point(219, 1118)
        Me.Label_Pre_Cal_Dwell_Time44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time44.Name = "Label_Pre_Cal_Dwell_Time44"
        Me.Label_Pre_Cal_Dwell_Time44.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time44.TabIndex = 897
        Me.Label_Pre_Cal_Dwell_Time44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt38
        '
        Me.Label_Pre_Dp_Sqrt38.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt38.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt38.Location = New System.Drawing.Point(158, 962)
        Me.Label_Pre_Dp_Sqrt38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt38.Name = "Label_Pre_Dp_Sqrt38"
        Me.Label_Pre_Dp_Sqrt38.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt38.TabIndex = 891
        Me.Label_Pre_Dp_Sqrt38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff48
        '
        Me.Label_Actual_Temp_Diff48.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff48.Location = New System.Drawing.Point(497, 1222)
        Me.Label_Actual_Temp_Diff48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff48.Name = "Label_Actual_Temp_Diff48"
        Me.Label_Actual_Temp_Diff48.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff48.TabIndex = 901
        Me.Label_Actual_Temp_Diff48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt37
        '
        Me.Label_Pre_Dp_Sqrt37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt37.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt37.Location = New System.Drawing.Point(158, 936)
        Me.Label_Pre_Dp_Sqrt37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt37.Name = "Label_Pre_Dp_Sqrt37"
        Me.Label_Pre_Dp_Sqrt37.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt37.TabIndex = 890
        Me.Label_Pre_Dp_Sqrt37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time43
        '
        Me.Label_Pre_Cal_Dwell_Time43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time43.Location = New System.Drawing.Point(219, 1092)
        Me.Label_Pre_Cal_Dwell_Time43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time43.Name = "Label_Pre_Cal_Dwell_Time43"
        Me.Label_Pre_Cal_Dwell_Time43.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time43.TabIndex = 896
        Me.Label_Pre_Cal_Dwell_Time43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt36
        '
        Me.Label_Pre_Dp_Sqrt36.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt36.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt36.Location = New System.Drawing.Point(158, 910)
        Me.Label_Pre_Dp_Sqrt36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt36.Name = "Label_Pre_Dp_Sqrt36"
        Me.Label_Pre_Dp_Sqrt36.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt36.TabIndex = 889
        Me.Label_Pre_Dp_Sqrt36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt35
        '
        Me.Label_Pre_Dp_Sqrt35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt35.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt35.Location = New System.Drawing.Point(158, 884)
        Me.Label_Pre_Dp_Sqrt35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt35.Name = "Label_Pre_Dp_Sqrt35"
        Me.Label_Pre_Dp_Sqrt35.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt35.TabIndex = 888
        Me.Label_Pre_Dp_Sqrt35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time42
        '
        Me.Label_Pre_Cal_Dwell_Time42.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time42.Location = New System.Drawing.Point(219, 1066)
        Me.Label_Pre_Cal_Dwell_Time42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time42.Name = "Label_Pre_Cal_Dwell_Time42"
        Me.Label_Pre_Cal_Dwell_Time42.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time42.TabIndex = 895
        Me.Label_Pre_Cal_Dwell_Time42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt34
        '
        Me.Label_Pre_Dp_Sqrt34.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt34.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt34.Location = New System.Drawing.Point(158, 858)
        Me.Label_Pre_Dp_Sqrt34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt34.Name = "Label_Pre_Dp_Sqrt34"
        Me.Label_Pre_Dp_Sqrt34.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt34.TabIndex = 887
        Me.Label_Pre_Dp_Sqrt34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Sec49
        '
        Me.Label_Actual_Dwell_Sec49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec49.Location = New System.Drawing.Point(429, 1248)
        Me.Label_Actual_Dwell_Sec49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec49.Name = "Label_Actual_Dwell_Sec49"
        Me.Label_Actual_Dwell_Sec49.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec49.TabIndex = 902
        Me.Label_Actual_Dwell_Sec49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt33
        '
        Me.Label_Pre_Dp_Sqrt33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt33.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt33.Location = New System.Drawing.Point(158, 832)
        Me.Label_Pre_Dp_Sqrt33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt33.Name = "Label_Pre_Dp_Sqrt33"
        Me.Label_Pre_Dp_Sqrt33.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt33.TabIndex = 886
        Me.Label_Pre_Dp_Sqrt33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time41
        '
        Me.Label_Pre_Cal_Dwell_Time41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time41.Location = New System.Drawing.Point(219, 1040)
        Me.Label_Pre_Cal_Dwell_Time41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time41.Name = "Label_Pre_Cal_Dwell_Time41"
        Me.Label_Pre_Cal_Dwell_Time41.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time41.TabIndex = 894
        Me.Label_Pre_Cal_Dwell_Time41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt32
        '
        Me.Label_Pre_Dp_Sqrt32.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt32.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt32.Location = New System.Drawing.Point(158, 806)
        Me.Label_Pre_Dp_Sqrt32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt32.Name = "Label_Pre_Dp_Sqrt32"
        Me.Label_Pre_Dp_Sqrt32.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt32.TabIndex = 885
        Me.Label_Pre_Dp_Sqrt32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt31
        '
        Me.Label_Pre_Dp_Sqrt31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt31.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt31.Location = New System.Drawing.Point(158, 780)
        Me.Label_Pre_Dp_Sqrt31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt31.Name = "Label_Pre_Dp_Sqrt31"
        Me.Label_Pre_Dp_Sqrt31.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt31.TabIndex = 884
        Me.Label_Pre_Dp_Sqrt31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time40
        '
        Me.Label_Pre_Cal_Dwell_Time40.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time40.Location = New System.Drawing.Point(219, 1014)
        Me.Label_Pre_Cal_Dwell_Time40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time40.Name = "Label_Pre_Cal_Dwell_Time40"
        Me.Label_Pre_Cal_Dwell_Time40.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time40.TabIndex = 893
        Me.Label_Pre_Cal_Dwell_Time40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt30
        '
        Me.Label_Pre_Dp_Sqrt30.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt30.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt30.Location = New System.Drawing.Point(158, 754)
        Me.Label_Pre_Dp_Sqrt30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt30.Name = "Label_Pre_Dp_Sqrt30"
        Me.Label_Pre_Dp_Sqrt30.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt30.TabIndex = 883
        Me.Label_Pre_Dp_Sqrt30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff47
        '
        Me.Label_Actual_Temp_Diff47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp_Diff47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff47.Location = New System.Drawing.Point(497, 1196)
        Me.Label_Actual_Temp_Diff47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff47.Name = "Label_Actual_Temp_Diff47"
        Me.Label_Actual_Temp_Diff47.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff47.TabIndex = 900
        Me.Label_Actual_Temp_Diff47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt29
        '
        Me.Label_Pre_Dp_Sqrt29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt29.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt29.Location = New System.Drawing.Point(158, 728)
        Me.Label_Pre_Dp_Sqrt29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt29.Name = "Label_Pre_Dp_Sqrt29"
        Me.Label_Pre_Dp_Sqrt29.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt29.TabIndex = 882
        Me.Label_Pre_Dp_Sqrt29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time39
        '
        Me.Label_Pre_Cal_Dwell_Time39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time39.Location = New System.Drawing.Point(219, 988)
        Me.Label_Pre_Cal_Dwell_Time39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time39.Name = "Label_Pre_Cal_Dwell_Time39"
        Me.Label_Pre_Cal_Dwell_Time39.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time39.TabIndex = 892
        Me.Label_Pre_Cal_Dwell_Time39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt28
        '
        Me.Label_Pre_Dp_Sqrt28.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt28.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt28.Location = New System.Drawing.Point(158, 702)
        Me.Label_Pre_Dp_Sqrt28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt28.Name = "Label_Pre_Dp_Sqrt28"
        Me.Label_Pre_Dp_Sqrt28.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt28.TabIndex = 881
        Me.Label_Pre_Dp_Sqrt28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt27
        '
        Me.Label_Pre_Dp_Sqrt27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Pre_Dp_Sqrt27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt27.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt27.Location = New System.Drawing.Point(158, 676)
        Me.Label_Pre_Dp_Sqrt27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt27.Name = "Label_Pre_Dp_Sqrt27"
        Me.Label_Pre_Dp_Sqrt27.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt27.TabIndex = 880
        Me.Label_Pre_Dp_Sqrt27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time38
        '
        Me.Label_Pre_Cal_Dwell_Time38.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time38.Location = New System.Drawing.Point(219, 962)
        Me.Label_Pre_Cal_Dwell_Time38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time38.Name = "Label_Pre_Cal_Dwell_Time38"
        Me.Label_Pre_Cal_Dwell_Time38.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time38.TabIndex = 891
        Me.Label_Pre_Cal_Dwell_Time38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt26
        '
        Me.Label_Pre_Dp_Sqrt26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Pre_Dp_Sqrt26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt26.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt26.Location = New System.Drawing.Point(158, 650)
        Me.Label_Pre_Dp_Sqrt26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt26.Name = "Label_Pre_Dp_Sqrt26"
        Me.Label_Pre_Dp_Sqrt26.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt26.TabIndex = 879
        Me.Label_Pre_Dp_Sqrt26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp48
        '
        Me.Label_Actual_Temp48.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp48.Location = New System.Drawing.Point(459, 1222)
        Me.Label_Actual_Temp48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp48.Name = "Label_Actual_Temp48"
        Me.Label_Actual_Temp48.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp48.TabIndex = 901
        Me.Label_Actual_Temp48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt25
        '
        Me.Label_Pre_Dp_Sqrt25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt25.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt25.Location = New System.Drawing.Point(158, 624)
        Me.Label_Pre_Dp_Sqrt25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt25.Name = "Label_Pre_Dp_Sqrt25"
        Me.Label_Pre_Dp_Sqrt25.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt25.TabIndex = 878
        Me.Label_Pre_Dp_Sqrt25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time37
        '
        Me.Label_Pre_Cal_Dwell_Time37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time37.Location = New System.Drawing.Point(219, 936)
        Me.Label_Pre_Cal_Dwell_Time37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time37.Name = "Label_Pre_Cal_Dwell_Time37"
        Me.Label_Pre_Cal_Dwell_Time37.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time37.TabIndex = 890
        Me.Label_Pre_Cal_Dwell_Time37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt24
        '
        Me.Label_Pre_Dp_Sqrt24.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt24.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt24.Location = New System.Drawing.Point(158, 598)
        Me.Label_Pre_Dp_Sqrt24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt24.Name = "Label_Pre_Dp_Sqrt24"
        Me.Label_Pre_Dp_Sqrt24.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt24.TabIndex = 877
        Me.Label_Pre_Dp_Sqrt24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt23
        '
        Me.Label_Pre_Dp_Sqrt23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt23.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt23.Location = New System.Drawing.Point(158, 572)
        Me.Label_Pre_Dp_Sqrt23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt23.Name = "Label_Pre_Dp_Sqrt23"
        Me.Label_Pre_Dp_Sqrt23.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt23.TabIndex = 876
        Me.Label_Pre_Dp_Sqrt23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time36
        '
        Me.Label_Pre_Cal_Dwell_Time36.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time36.Location = New System.Drawing.Point(219, 910)
        Me.Label_Pre_Cal_Dwell_Time36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time36.Name = "Label_Pre_Cal_Dwell_Time36"
        Me.Label_Pre_Cal_Dwell_Time36.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time36.TabIndex = 889
        Me.Label_Pre_Cal_Dwell_Time36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt22
        '
        Me.Label_Pre_Dp_Sqrt22.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp_Sqrt22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt22.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt22.Location = New System.Drawing.Point(158, 546)
        Me.Label_Pre_Dp_Sqrt22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt22.Name = "Label_Pre_Dp_Sqrt22"
        Me.Label_Pre_Dp_Sqrt22.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt22.TabIndex = 875
        Me.Label_Pre_Dp_Sqrt22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Temp_Diff46
        '
        Me.Label_Actual_Temp_Diff46.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Temp_Diff46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp_Diff46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp_Diff46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp_Diff46.Location = New System.Drawing.Point(497, 1170)
        Me.Label_Actual_Temp_Diff46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp_Diff46.Name = "Label_Actual_Temp_Diff46"
        Me.Label_Actual_Temp_Diff46.Size = New System.Drawing.Size(55, 26)
        Me.Label_Actual_Temp_Diff46.TabIndex = 899
        Me.Label_Actual_Temp_Diff46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp_Sqrt21
        '
        Me.Label_Pre_Dp_Sqrt21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp_Sqrt21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp_Sqrt21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp_Sqrt21.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp_Sqrt21.Location = New System.Drawing.Point(158, 520)
        Me.Label_Pre_Dp_Sqrt21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp_Sqrt21.Name = "Label_Pre_Dp_Sqrt21"
        Me.Label_Pre_Dp_Sqrt21.Size = New System.Drawing.Size(61, 26)
        Me.Label_Pre_Dp_Sqrt21.TabIndex = 874
        Me.Label_Pre_Dp_Sqrt21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Cal_Dwell_Time35
        '
        Me.Label_Pre_Cal_Dwell_Time35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time35.Location = New System.Drawing.Point(219, 884)
        Me.Label_Pre_Cal_Dwell_Time35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time35.Name = "Label_Pre_Cal_Dwell_Time35"
    End Sub
End Class
