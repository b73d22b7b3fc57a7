Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'Label_Actual_Dwell_Min7
        '
        Me.Label_Actual_Dwell_Min7.Location = New System.Drawing.Point(379, 156)
        Me.Label_Actual_Dwell_Min7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min7.Name = "Label_Actual_Dwell_Min7"
        Me.Label_Actual_Dwell_Min7.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min7.TabIndex = 860
        Me.Label_Actual_Dwell_Min7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp28
        '
        Me.Label_Actual_Dp28.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp28.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp28.Location = New System.Drawing.Point(329, 702)
        Me.Label_Actual_Dp28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp28.Name = "Label_Actual_Dp28"
        Me.Label_Actual_Dp28.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp28.TabIndex = 881
        Me.Label_Actual_Dp28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min6
        '
        Me.Label_Actual_Dwell_Min6.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min6.Location = New System.Drawing.Point(379, 130)
        Me.Label_Actual_Dwell_Min6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min6.Name = "Label_Actual_Dwell_Min6"
        Me.Label_Actual_Dwell_Min6.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min6.TabIndex = 859
        Me.Label_Actual_Dwell_Min6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp38
        '
        Me.Label_Pre_Temp38.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp38.Location = New System.Drawing.Point(274, 962)
        Me.Label_Pre_Temp38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp38.Name = "Label_Pre_Temp38"
        Me.Label_Pre_Temp38.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp38.TabIndex = 891
        Me.Label_Pre_Temp38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min5
        '
        Me.Label_Actual_Dwell_Min5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min5.Location = New System.Drawing.Point(379, 104)
        Me.Label_Actual_Dwell_Min5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min5.Name = "Label_Actual_Dwell_Min5"
        Me.Label_Actual_Dwell_Min5.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min5.TabIndex = 858
        Me.Label_Actual_Dwell_Min5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp27
        '
        Me.Label_Actual_Dp27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp27.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp27.Location = New System.Drawing.Point(329, 676)
        Me.Label_Actual_Dp27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp27.Name = "Label_Actual_Dp27"
        Me.Label_Actual_Dp27.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp27.TabIndex = 880
        Me.Label_Actual_Dp27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min4
        '
        Me.Label_Actual_Dwell_Min4.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min4.Location = New System.Drawing.Point(379, 78)
        Me.Label_Actual_Dwell_Min4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min4.Name = "Label_Actual_Dwell_Min4"
        Me.Label_Actual_Dwell_Min4.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min4.TabIndex = 857
        Me.Label_Actual_Dwell_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT48
        '
        Me.Label_PORT48.BackColor = System.Drawing.Color.White
        Me.Label_PORT48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT48.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT48.Location = New System.Drawing.Point(42, 1222)
        Me.Label_PORT48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT48.Name = "Label_PORT48"
        Me.Label_PORT48.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT48.TabIndex = 901
        Me.Label_PORT48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min3
        '
        Me.Label_Actual_Dwell_Min3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min3.Location = New System.Drawing.Point(379, 52)
        Me.Label_Actual_Dwell_Min3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min3.Name = "Label_Actual_Dwell_Min3"
        Me.Label_Actual_Dwell_Min3.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min3.TabIndex = 856
        Me.Label_Actual_Dwell_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp26
        '
        Me.Label_Actual_Dp26.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp26.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp26.Location = New System.Drawing.Point(329, 650)
        Me.Label_Actual_Dp26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp26.Name = "Label_Actual_Dp26"
        Me.Label_Actual_Dp26.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp26.TabIndex = 879
        Me.Label_Actual_Dp26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min2
        '
        Me.Label_Actual_Dwell_Min2.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dwell_Min2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min2.Location = New System.Drawing.Point(379, 26)
        Me.Label_Actual_Dwell_Min2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min2.Name = "Label_Actual_Dwell_Min2"
        Me.Label_Actual_Dwell_Min2.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min2.TabIndex = 855
        Me.Label_Actual_Dwell_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp37
        '
        Me.Label_Pre_Temp37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp37.Location = New System.Drawing.Point(274, 936)
        Me.Label_Pre_Temp37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp37.Name = "Label_Pre_Temp37"
        Me.Label_Pre_Temp37.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp37.TabIndex = 890
        Me.Label_Pre_Temp37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dwell_Min1
        '
        Me.Label_Actual_Dwell_Min1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Min1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Min1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Min1.Location = New System.Drawing.Point(379, 0)
        Me.Label_Actual_Dwell_Min1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Min1.Name = "Label_Actual_Dwell_Min1"
        Me.Label_Actual_Dwell_Min1.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dwell_Min1.TabIndex = 854
        Me.Label_Actual_Dwell_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp25
        '
        Me.Label_Actual_Dp25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp25.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp25.Location = New System.Drawing.Point(329, 624)
        Me.Label_Actual_Dp25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp25.Name = "Label_Actual_Dp25"
        Me.Label_Actual_Dp25.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp25.TabIndex = 878
        Me.Label_Actual_Dp25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp43
        '
        Me.Label_Pre_Dp43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp43.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp43.Location = New System.Drawing.Point(114, 1092)
        Me.Label_Pre_Dp43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp43.Name = "Label_Pre_Dp43"
        Me.Label_Pre_Dp43.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp43.TabIndex = 896
        Me.Label_Pre_Dp43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp24
        '
        Me.Label_Actual_Dp24.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp24.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp24.Location = New System.Drawing.Point(329, 598)
        Me.Label_Actual_Dp24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp24.Name = "Label_Actual_Dp24"
        Me.Label_Actual_Dp24.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp24.TabIndex = 877
        Me.Label_Actual_Dp24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp36
        '
        Me.Label_Pre_Temp36.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp36.Location = New System.Drawing.Point(274, 910)
        Me.Label_Pre_Temp36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp36.Name = "Label_Pre_Temp36"
        Me.Label_Pre_Temp36.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp36.TabIndex = 889
        Me.Label_Pre_Temp36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp23
        '
        Me.Label_Actual_Dp23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp23.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp23.Location = New System.Drawing.Point(329, 572)
        Me.Label_Actual_Dp23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp23.Name = "Label_Actual_Dp23"
        Me.Label_Actual_Dp23.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp23.TabIndex = 876
        Me.Label_Actual_Dp23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT46
        '
        Me.Label_POINT46.BackColor = System.Drawing.Color.White
        Me.Label_POINT46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT46.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT46.Location = New System.Drawing.Point(78, 1170)
        Me.Label_POINT46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT46.Name = "Label_POINT46"
        Me.Label_POINT46.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT46.TabIndex = 899
        Me.Label_POINT46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp22
        '
        Me.Label_Actual_Dp22.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp22.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp22.Location = New System.Drawing.Point(329, 546)
        Me.Label_Actual_Dp22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp22.Name = "Label_Actual_Dp22"
        Me.Label_Actual_Dp22.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp22.TabIndex = 875
        Me.Label_Actual_Dp22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp35
        '
        Me.Label_Pre_Temp35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp35.Location = New System.Drawing.Point(274, 884)
        Me.Label_Pre_Temp35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp35.Name = "Label_Pre_Temp35"
        Me.Label_Pre_Temp35.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp35.TabIndex = 888
        Me.Label_Pre_Temp35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp21
        '
        Me.Label_Actual_Dp21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp21.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp21.Location = New System.Drawing.Point(329, 520)
        Me.Label_Actual_Dp21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp21.Name = "Label_Actual_Dp21"
        Me.Label_Actual_Dp21.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp21.TabIndex = 874
        Me.Label_Actual_Dp21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp42
        '
        Me.Label_Pre_Dp42.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp42.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp42.Location = New System.Drawing.Point(114, 1066)
        Me.Label_Pre_Dp42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp42.Name = "Label_Pre_Dp42"
        Me.Label_Pre_Dp42.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp42.TabIndex = 895
        Me.Label_Pre_Dp42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp20
        '
        Me.Label_Actual_Dp20.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp20.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp20.Location = New System.Drawing.Point(329, 494)
        Me.Label_Actual_Dp20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp20.Name = "Label_Actual_Dp20"
        Me.Label_Actual_Dp20.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp20.TabIndex = 873
        Me.Label_Actual_Dp20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp34
        '
        Me.Label_Pre_Temp34.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp34.Location = New System.Drawing.Point(274, 858)
        Me.Label_Pre_Temp34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp34.Name = "Label_Pre_Temp34"
        Me.Label_Pre_Temp34.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp34.TabIndex = 887
        Me.Label_Pre_Temp34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp19
        '
        Me.Label_Actual_Dp19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp19.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp19.Location = New System.Drawing.Point(329, 468)
        Me.Label_Actual_Dp19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp19.Name = "Label_Actual_Dp19"
        Me.Label_Actual_Dp19.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp19.TabIndex = 872
        Me.Label_Actual_Dp19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp18
        '
        Me.Label_Actual_Dp18.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp18.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp18.Location = New System.Drawing.Point(329, 442)
        Me.Label_Actual_Dp18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp18.Name = "Label_Actual_Dp18"
        Me.Label_Actual_Dp18.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp18.TabIndex = 871
        Me.Label_Actual_Dp18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp33
        '
        Me.Label_Pre_Temp33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp33.Location = New System.Drawing.Point(274, 832)
        Me.Label_Pre_Temp33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp33.Name = "Label_Pre_Temp33"
        Me.Label_Pre_Temp33.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp33.TabIndex = 886
        Me.Label_Pre_Temp33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp17
        '
        Me.Label_Actual_Dp17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp17.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp17.Location = New System.Drawing.Point(329, 416)
        Me.Label_Actual_Dp17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp17.Name = "Label_Actual_Dp17"
        Me.Label_Actual_Dp17.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp17.TabIndex = 870
        Me.Label_Actual_Dp17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp41
        '
        Me.Label_Pre_Dp41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp41.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp41.Location = New System.Drawing.Point(114, 1040)
        Me.Label_Pre_Dp41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp41.Name = "Label_Pre_Dp41"
        Me.Label_Pre_Dp41.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp41.TabIndex = 894
        Me.Label_Pre_Dp41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp16
        '
        Me.Label_Actual_Dp16.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp16.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp16.Location = New System.Drawing.Point(329, 390)
        Me.Label_Actual_Dp16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp16.Name = "Label_Actual_Dp16"
        Me.Label_Actual_Dp16.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp16.TabIndex = 869
        Me.Label_Actual_Dp16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp32
        '
        Me.Label_Pre_Temp32.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp32.Location = New System.Drawing.Point(274, 806)
        Me.Label_Pre_Temp32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp32.Name = "Label_Pre_Temp32"
        Me.Label_Pre_Temp32.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp32.TabIndex = 885
        Me.Label_Pre_Temp32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp15
        '
        Me.Label_Actual_Dp15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp15.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp15.Location = New System.Drawing.Point(329, 364)
        Me.Label_Actual_Dp15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp15.Name = "Label_Actual_Dp15"
        Me.Label_Actual_Dp15.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp15.TabIndex = 868
        Me.Label_Actual_Dp15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT45
        '
        Me.Label_POINT45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT45.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT45.Location = New System.Drawing.Point(78, 1144)
        Me.Label_POINT45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT45.Name = "Label_POINT45"
        Me.Label_POINT45.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT45.TabIndex = 898
        Me.Label_POINT45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp14
        '
        Me.Label_Actual_Dp14.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp14.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp14.Location = New System.Drawing.Point(329, 338)
        Me.Label_Actual_Dp14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp14.Name = "Label_Actual_Dp14"
        Me.Label_Actual_Dp14.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp14.TabIndex = 867
        Me.Label_Actual_Dp14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp31
        '
        Me.Label_Pre_Temp31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp31.Location = New System.Drawing.Point(274, 780)
        Me.Label_Pre_Temp31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp31.Name = "Label_Pre_Temp31"
        Me.Label_Pre_Temp31.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp31.TabIndex = 884
        Me.Label_Pre_Temp31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp13
        '
        Me.Label_Actual_Dp13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp13.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp13.Location = New System.Drawing.Point(329, 312)
        Me.Label_Actual_Dp13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp13.Name = "Label_Actual_Dp13"
        Me.Label_Actual_Dp13.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp13.TabIndex = 866
        Me.Label_Actual_Dp13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp40
        '
        Me.Label_Pre_Dp40.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp40.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp40.Location = New System.Drawing.Point(114, 1014)
        Me.Label_Pre_Dp40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp40.Name = "Label_Pre_Dp40"
        Me.Label_Pre_Dp40.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp40.TabIndex = 893
        Me.Label_Pre_Dp40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp12
        '
        Me.Label_Actual_Dp12.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp12.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp12.Location = New System.Drawing.Point(329, 286)
        Me.Label_Actual_Dp12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp12.Name = "Label_Actual_Dp12"
        Me.Label_Actual_Dp12.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp12.TabIndex = 865
        Me.Label_Actual_Dp12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp30
        '
        Me.Label_Pre_Temp30.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp30.Location = New System.Drawing.Point(274, 754)
        Me.Label_Pre_Temp30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp30.Name = "Label_Pre_Temp30"
        Me.Label_Pre_Temp30.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp30.TabIndex = 883
        Me.Label_Pre_Temp30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp11
        '
        Me.Label_Actual_Dp11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp11.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp11.Location = New System.Drawing.Point(329, 260)
        Me.Label_Actual_Dp11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp11.Name = "Label_Actual_Dp11"
        Me.Label_Actual_Dp11.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp11.TabIndex = 864
        Me.Label_Actual_Dp11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT47
        '
        Me.Label_PORT47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT47.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT47.Location = New System.Drawing.Point(42, 1196)
        Me.Label_PORT47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT47.Name = "Label_PORT47"
        Me.Label_PORT47.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT47.TabIndex = 900
        Me.Label_PORT47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp10
        '
        Me.Label_Actual_Dp10.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp10.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp10.Location = New System.Drawing.Point(329, 234)
        Me.Label_Actual_Dp10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp10.Name = "Label_Actual_Dp10"
        Me.Label_Actual_Dp10.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp10.TabIndex = 863
        Me.Label_Actual_Dp10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp29
        '
        Me.Label_Pre_Temp29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp29.Location = New System.Drawing.Point(274, 728)
        Me.Label_Pre_Temp29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp29.Name = "Label_Pre_Temp29"
        Me.Label_Pre_Temp29.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp29.TabIndex = 882
        Me.Label_Pre_Temp29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp9
        '
        Me.Label_Actual_Dp9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp9.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp9.Location = New System.Drawing.Point(329, 208)
        Me.Label_Actual_Dp9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp9.Name = "Label_Actual_Dp9"
        Me.Label_Actual_Dp9.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp9.TabIndex = 862
        Me.Label_Actual_Dp9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp39
        '
        Me.Label_Pre_Dp39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp39.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp39.Location = New System.Drawing.Point(114, 988)
        Me.Label_Pre_Dp39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp39.Name = "Label_Pre_Dp39"
        Me.Label_Pre_Dp39.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp39.TabIndex = 892
        Me.Label_Pre_Dp39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp8
        '
        Me.Label_Actual_Dp8.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp8.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp8.Location = New System.Drawing.Point(329, 182)
        Me.Label_Actual_Dp8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp8.Name = "Label_Actual_Dp8"
        Me.Label_Actual_Dp8.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp8.TabIndex = 861
        Me.Label_Actual_Dp8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp28
        '
        Me.Label_Pre_Temp28.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp28.Location = New System.Drawing.Point(274, 702)
        Me.Label_Pre_Temp28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp28.Name = "Label_Pre_Temp28"
        Me.Label_Pre_Temp28.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp28.TabIndex = 881
        Me.Label_Pre_Temp28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp7
        '
        Me.Label_Actual_Dp7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp7.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp7.Location = New System.Drawing.Point(329, 156)
        Me.Label_Actual_Dp7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp7.Name = "Label_Actual_Dp7"
        Me.Label_Actual_Dp7.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp7.TabIndex = 860
        Me.Label_Actual_Dp7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT44
        '
        Me.Label_POINT44.BackColor = System.Drawing.Color.White
        Me.Label_POINT44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT44.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT44.Location = New System.Drawing.Point(78, 1118)
        Me.Label_POINT44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT44.Name = "Label_POINT44"
        Me.Label_POINT44.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT44.TabIndex = 897
        Me.Label_POINT44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp6
        '
        Me.Label_Actual_Dp6.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp6.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp6.Location = New System.Drawing.Point(329, 130)
        Me.Label_Actual_Dp6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp6.Name = "Label_Actual_Dp6"
        Me.Label_Actual_Dp6.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp6.TabIndex = 859
        Me.Label_Actual_Dp6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp27
        '
        Me.Label_Pre_Temp27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Pre_Temp27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp27.Location = New System.Drawing.Point(274, 676)
        Me.Label_Pre_Temp27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp27.Name = "Label_Pre_Temp27"
        Me.Label_Pre_Temp27.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp27.TabIndex = 880
        Me.Label_Pre_Temp27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp5
        '
        Me.Label_Actual_Dp5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp5.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp5.Location = New System.Drawing.Point(329, 104)
        Me.Label_Actual_Dp5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp5.Name = "Label_Actual_Dp5"
        Me.Label_Actual_Dp5.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp5.TabIndex = 858
        Me.Label_Actual_Dp5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp38
        '
        Me.Label_Pre_Dp38.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp38.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp38.Location = New System.Drawing.Point(114, 962)
        Me.Label_Pre_Dp38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp38.Name = "Label_Pre_Dp38"
        Me.Label_Pre_Dp38.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp38.TabIndex = 891
        Me.Label_Pre_Dp38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp4
        '
        Me.Label_Actual_Dp4.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp4.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp4.Location = New System.Drawing.Point(329, 78)
        Me.Label_Actual_Dp4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp4.Name = "Label_Actual_Dp4"
        Me.Label_Actual_Dp4.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp4.TabIndex = 857
        Me.Label_Actual_Dp4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp26
        '
        Me.Label_Pre_Temp26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Pre_Temp26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp26.Location = New System.Drawing.Point(274, 650)
        Me.Label_Pre_Temp26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp26.Name = "Label_Pre_Temp26"
        Me.Label_Pre_Temp26.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp26.TabIndex = 879
        Me.Label_Pre_Temp26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp3
        '
        Me.Label_Actual_Dp3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp3.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp3.Location = New System.Drawing.Point(329, 52)
        Me.Label_Actual_Dp3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp3.Name = "Label_Actual_Dp3"
        Me.Label_Actual_Dp3.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp3.TabIndex = 856
        Me.Label_Actual_Dp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp2
        '
        Me.Label_Actual_Dp2.BackColor = System.Drawing.Color.White
        Me.Label_Actual_Dp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp2.Location = New System.Drawing.Point(329, 26)
        Me.Label_Actual_Dp2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp2.Name = "Label_Actual_Dp2"
        Me.Label_Actual_Dp2.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp2.TabIndex = 855
        Me.Label_Actual_Dp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp25
        '
        Me.Label_Pre_Temp25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
    End Sub


End Class
