Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'Label_Pre_Temp25
        '
        Me.Label_Pre_Temp25.Location = New System.Drawing.Point(274, 624)
        Me.Label_Pre_Temp25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp25.Name = "Label_Pre_Temp25"
        Me.Label_Pre_Temp25.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp25.TabIndex = 878
        Me.Label_Pre_Temp25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Actual_Dp1
        '
        Me.Label_Actual_Dp1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dp1.ForeColor = System.Drawing.Color.Purple
        Me.Label_Actual_Dp1.Location = New System.Drawing.Point(329, 0)
        Me.Label_Actual_Dp1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dp1.Name = "Label_Actual_Dp1"
        Me.Label_Actual_Dp1.Size = New System.Drawing.Size(50, 26)
        Me.Label_Actual_Dp1.TabIndex = 854
        Me.Label_Actual_Dp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp37
        '
        Me.Label_Pre_Dp37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp37.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp37.Location = New System.Drawing.Point(114, 936)
        Me.Label_Pre_Dp37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp37.Name = "Label_Pre_Dp37"
        Me.Label_Pre_Dp37.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp37.TabIndex = 890
        Me.Label_Pre_Dp37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp24
        '
        Me.Label_Pre_Temp24.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp24.Location = New System.Drawing.Point(274, 598)
        Me.Label_Pre_Temp24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp24.Name = "Label_Pre_Temp24"
        Me.Label_Pre_Temp24.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp24.TabIndex = 877
        Me.Label_Pre_Temp24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT43
        '
        Me.Label_POINT43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT43.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT43.Location = New System.Drawing.Point(78, 1092)
        Me.Label_POINT43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT43.Name = "Label_POINT43"
        Me.Label_POINT43.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT43.TabIndex = 896
        Me.Label_POINT43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp23
        '
        Me.Label_Pre_Temp23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp23.Location = New System.Drawing.Point(274, 572)
        Me.Label_Pre_Temp23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp23.Name = "Label_Pre_Temp23"
        Me.Label_Pre_Temp23.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp23.TabIndex = 876
        Me.Label_Pre_Temp23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp36
        '
        Me.Label_Pre_Dp36.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp36.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp36.Location = New System.Drawing.Point(114, 910)
        Me.Label_Pre_Dp36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp36.Name = "Label_Pre_Dp36"
        Me.Label_Pre_Dp36.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp36.TabIndex = 889
        Me.Label_Pre_Dp36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp22
        '
        Me.Label_Pre_Temp22.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp22.Location = New System.Drawing.Point(274, 546)
        Me.Label_Pre_Temp22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp22.Name = "Label_Pre_Temp22"
        Me.Label_Pre_Temp22.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp22.TabIndex = 875
        Me.Label_Pre_Temp22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT46
        '
        Me.Label_PORT46.BackColor = System.Drawing.Color.White
        Me.Label_PORT46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT46.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT46.Location = New System.Drawing.Point(42, 1170)
        Me.Label_PORT46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT46.Name = "Label_PORT46"
        Me.Label_PORT46.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT46.TabIndex = 899
        Me.Label_PORT46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp21
        '
        Me.Label_Pre_Temp21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp21.Location = New System.Drawing.Point(274, 520)
        Me.Label_Pre_Temp21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp21.Name = "Label_Pre_Temp21"
        Me.Label_Pre_Temp21.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp21.TabIndex = 874
        Me.Label_Pre_Temp21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp35
        '
        Me.Label_Pre_Dp35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp35.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp35.Location = New System.Drawing.Point(114, 884)
        Me.Label_Pre_Dp35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp35.Name = "Label_Pre_Dp35"
        Me.Label_Pre_Dp35.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp35.TabIndex = 888
        Me.Label_Pre_Dp35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp20
        '
        Me.Label_Pre_Temp20.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp20.Location = New System.Drawing.Point(274, 494)
        Me.Label_Pre_Temp20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp20.Name = "Label_Pre_Temp20"
        Me.Label_Pre_Temp20.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp20.TabIndex = 873
        Me.Label_Pre_Temp20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT42
        '
        Me.Label_POINT42.BackColor = System.Drawing.Color.White
        Me.Label_POINT42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT42.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT42.Location = New System.Drawing.Point(78, 1066)
        Me.Label_POINT42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT42.Name = "Label_POINT42"
        Me.Label_POINT42.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT42.TabIndex = 895
        Me.Label_POINT42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp19
        '
        Me.Label_Pre_Temp19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp19.Location = New System.Drawing.Point(274, 468)
        Me.Label_Pre_Temp19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp19.Name = "Label_Pre_Temp19"
        Me.Label_Pre_Temp19.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp19.TabIndex = 872
        Me.Label_Pre_Temp19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp34
        '
        Me.Label_Pre_Dp34.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp34.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp34.Location = New System.Drawing.Point(114, 858)
        Me.Label_Pre_Dp34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp34.Name = "Label_Pre_Dp34"
        Me.Label_Pre_Dp34.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp34.TabIndex = 887
        Me.Label_Pre_Dp34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp18
        '
        Me.Label_Pre_Temp18.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp18.Location = New System.Drawing.Point(274, 442)
        Me.Label_Pre_Temp18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp18.Name = "Label_Pre_Temp18"
        Me.Label_Pre_Temp18.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp18.TabIndex = 871
        Me.Label_Pre_Temp18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp17
        '
        Me.Label_Pre_Temp17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp17.Location = New System.Drawing.Point(274, 416)
        Me.Label_Pre_Temp17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp17.Name = "Label_Pre_Temp17"
        Me.Label_Pre_Temp17.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp17.TabIndex = 870
        Me.Label_Pre_Temp17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp33
        '
        Me.Label_Pre_Dp33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp33.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp33.Location = New System.Drawing.Point(114, 832)
        Me.Label_Pre_Dp33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp33.Name = "Label_Pre_Dp33"
        Me.Label_Pre_Dp33.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp33.TabIndex = 886
        Me.Label_Pre_Dp33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp16
        '
        Me.Label_Pre_Temp16.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp16.Location = New System.Drawing.Point(274, 390)
        Me.Label_Pre_Temp16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp16.Name = "Label_Pre_Temp16"
        Me.Label_Pre_Temp16.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp16.TabIndex = 869
        Me.Label_Pre_Temp16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT41
        '
        Me.Label_POINT41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT41.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT41.Location = New System.Drawing.Point(78, 1040)
        Me.Label_POINT41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT41.Name = "Label_POINT41"
        Me.Label_POINT41.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT41.TabIndex = 894
        Me.Label_POINT41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp15
        '
        Me.Label_Pre_Temp15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp15.Location = New System.Drawing.Point(274, 364)
        Me.Label_Pre_Temp15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp15.Name = "Label_Pre_Temp15"
        Me.Label_Pre_Temp15.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp15.TabIndex = 868
        Me.Label_Pre_Temp15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp32
        '
        Me.Label_Pre_Dp32.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp32.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp32.Location = New System.Drawing.Point(114, 806)
        Me.Label_Pre_Dp32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp32.Name = "Label_Pre_Dp32"
        Me.Label_Pre_Dp32.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp32.TabIndex = 885
        Me.Label_Pre_Dp32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp14
        '
        Me.Label_Pre_Temp14.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp14.Location = New System.Drawing.Point(274, 338)
        Me.Label_Pre_Temp14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp14.Name = "Label_Pre_Temp14"
        Me.Label_Pre_Temp14.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp14.TabIndex = 867
        Me.Label_Pre_Temp14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT45
        '
        Me.Label_PORT45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT45.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT45.Location = New System.Drawing.Point(42, 1144)
        Me.Label_PORT45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT45.Name = "Label_PORT45"
        Me.Label_PORT45.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT45.TabIndex = 898
        Me.Label_PORT45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp13
        '
        Me.Label_Pre_Temp13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp13.Location = New System.Drawing.Point(274, 312)
        Me.Label_Pre_Temp13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp13.Name = "Label_Pre_Temp13"
        Me.Label_Pre_Temp13.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp13.TabIndex = 866
        Me.Label_Pre_Temp13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp31
        '
        Me.Label_Pre_Dp31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp31.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp31.Location = New System.Drawing.Point(114, 780)
        Me.Label_Pre_Dp31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp31.Name = "Label_Pre_Dp31"
        Me.Label_Pre_Dp31.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp31.TabIndex = 884
        Me.Label_Pre_Dp31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp12
        '
        Me.Label_Pre_Temp12.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp12.Location = New System.Drawing.Point(274, 286)
        Me.Label_Pre_Temp12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp12.Name = "Label_Pre_Temp12"
        Me.Label_Pre_Temp12.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp12.TabIndex = 865
        Me.Label_Pre_Temp12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT40
        '
        Me.Label_POINT40.BackColor = System.Drawing.Color.White
        Me.Label_POINT40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT40.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT40.Location = New System.Drawing.Point(78, 1014)
        Me.Label_POINT40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT40.Name = "Label_POINT40"
        Me.Label_POINT40.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT40.TabIndex = 893
        Me.Label_POINT40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp11
        '
        Me.Label_Pre_Temp11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp11.Location = New System.Drawing.Point(274, 260)
        Me.Label_Pre_Temp11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp11.Name = "Label_Pre_Temp11"
        Me.Label_Pre_Temp11.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp11.TabIndex = 864
        Me.Label_Pre_Temp11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp30
        '
        Me.Label_Pre_Dp30.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp30.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp30.Location = New System.Drawing.Point(114, 754)
        Me.Label_Pre_Dp30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp30.Name = "Label_Pre_Dp30"
        Me.Label_Pre_Dp30.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp30.TabIndex = 883
        Me.Label_Pre_Dp30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp10
        '
        Me.Label_Pre_Temp10.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp10.Location = New System.Drawing.Point(274, 234)
        Me.Label_Pre_Temp10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp10.Name = "Label_Pre_Temp10"
        Me.Label_Pre_Temp10.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp10.TabIndex = 863
        Me.Label_Pre_Temp10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp9
        '
        Me.Label_Pre_Temp9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp9.Location = New System.Drawing.Point(274, 208)
        Me.Label_Pre_Temp9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp9.Name = "Label_Pre_Temp9"
        Me.Label_Pre_Temp9.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp9.TabIndex = 862
        Me.Label_Pre_Temp9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp29
        '
        Me.Label_Pre_Dp29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp29.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp29.Location = New System.Drawing.Point(114, 728)
        Me.Label_Pre_Dp29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp29.Name = "Label_Pre_Dp29"
        Me.Label_Pre_Dp29.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp29.TabIndex = 882
        Me.Label_Pre_Dp29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp8
        '
        Me.Label_Pre_Temp8.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp8.Location = New System.Drawing.Point(274, 182)
        Me.Label_Pre_Temp8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp8.Name = "Label_Pre_Temp8"
        Me.Label_Pre_Temp8.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp8.TabIndex = 861
        Me.Label_Pre_Temp8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT39
        '
        Me.Label_POINT39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT39.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT39.Location = New System.Drawing.Point(78, 988)
        Me.Label_POINT39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT39.Name = "Label_POINT39"
        Me.Label_POINT39.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT39.TabIndex = 892
        Me.Label_POINT39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp7
        '
        Me.Label_Pre_Temp7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp7.Location = New System.Drawing.Point(274, 156)
        Me.Label_Pre_Temp7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp7.Name = "Label_Pre_Temp7"
        Me.Label_Pre_Temp7.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp7.TabIndex = 860
        Me.Label_Pre_Temp7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp28
        '
        Me.Label_Pre_Dp28.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp28.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp28.Location = New System.Drawing.Point(114, 702)
        Me.Label_Pre_Dp28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp28.Name = "Label_Pre_Dp28"
        Me.Label_Pre_Dp28.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp28.TabIndex = 881
        Me.Label_Pre_Dp28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp6
        '
        Me.Label_Pre_Temp6.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp6.Location = New System.Drawing.Point(274, 130)
        Me.Label_Pre_Temp6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp6.Name = "Label_Pre_Temp6"
        Me.Label_Pre_Temp6.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp6.TabIndex = 859
        Me.Label_Pre_Temp6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT44
        '
        Me.Label_PORT44.BackColor = System.Drawing.Color.White
        Me.Label_PORT44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT44.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT44.Location = New System.Drawing.Point(42, 1118)
        Me.Label_PORT44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT44.Name = "Label_PORT44"
        Me.Label_PORT44.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT44.TabIndex = 897
        Me.Label_PORT44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp5
        '
        Me.Label_Pre_Temp5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp5.Location = New System.Drawing.Point(274, 104)
        Me.Label_Pre_Temp5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp5.Name = "Label_Pre_Temp5"
        Me.Label_Pre_Temp5.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp5.TabIndex = 858
        Me.Label_Pre_Temp5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp27
        '
        Me.Label_Pre_Dp27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Pre_Dp27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp27.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp27.Location = New System.Drawing.Point(114, 676)
        Me.Label_Pre_Dp27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp27.Name = "Label_Pre_Dp27"
        Me.Label_Pre_Dp27.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp27.TabIndex = 880
        Me.Label_Pre_Dp27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp4
        '
        Me.Label_Pre_Temp4.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp4.Location = New System.Drawing.Point(274, 78)
        Me.Label_Pre_Temp4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp4.Name = "Label_Pre_Temp4"
        Me.Label_Pre_Temp4.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp4.TabIndex = 857
        Me.Label_Pre_Temp4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT38
        '
        Me.Label_POINT38.BackColor = System.Drawing.Color.White
        Me.Label_POINT38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT38.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT38.Location = New System.Drawing.Point(78, 962)
        Me.Label_POINT38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT38.Name = "Label_POINT38"
        Me.Label_POINT38.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT38.TabIndex = 891
        Me.Label_POINT38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp3
        '
        Me.Label_Pre_Temp3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp3.Location = New System.Drawing.Point(274, 52)
        Me.Label_Pre_Temp3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp3.Name = "Label_Pre_Temp3"
        Me.Label_Pre_Temp3.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp3.TabIndex = 856
        Me.Label_Pre_Temp3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp26
        '
        Me.Label_Pre_Dp26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_Pre_Dp26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp26.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp26.Location = New System.Drawing.Point(114, 650)
        Me.Label_Pre_Dp26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp26.Name = "Label_Pre_Dp26"
        Me.Label_Pre_Dp26.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp26.TabIndex = 879
        Me.Label_Pre_Dp26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp2
        '
        Me.Label_Pre_Temp2.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Temp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp2.Location = New System.Drawing.Point(274, 26)
        Me.Label_Pre_Temp2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp2.Name = "Label_Pre_Temp2"
        Me.Label_Pre_Temp2.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp2.TabIndex = 855
        Me.Label_Pre_Temp2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Temp1
        '
        Me.Label_Pre_Temp1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp1.Location = New System.Drawing.Point(274, 0)
        Me.Label_Pre_Temp1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp1.Name = "Label_Pre_Temp1"
        Me.Label_Pre_Temp1.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp1.TabIndex = 854
        Me.Label_Pre_Temp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp25
        '
        Me.Label_Pre_Dp25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp25.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp25.Location = New System.Drawing.Point(114, 624)
        Me.Label_Pre_Dp25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp25.Name = "Label_Pre_Dp25"
        Me.Label_Pre_Dp25.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp25.TabIndex = 878
        Me.Label_Pre_Dp25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT37
        '
        Me.Label_POINT37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT37.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT37.Location = New System.Drawing.Point(78, 936)
        Me.Label_POINT37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT37.Name = "Label_POINT37"
        Me.Label_POINT37.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT37.TabIndex = 890
        Me.Label_POINT37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp24
        '
        Me.Label_Pre_Dp24.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp24.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp24.Location = New System.Drawing.Point(114, 598)
        Me.Label_Pre_Dp24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp24.Name = "Label_Pre_Dp24"
        Me.Label_Pre_Dp24.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp24.TabIndex = 877
        Me.Label_Pre_Dp24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT43
        '
        Me.Label_PORT43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT43.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT43.Location = New System.Drawing.Point(42, 1092)
        Me.Label_PORT43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT43.Name = "Label_PORT43"
        Me.Label_PORT43.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT43.TabIndex = 896
        Me.Label_PORT43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp23
        '
        Me.Label_Pre_Dp23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp23.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp23.Location = New System.Drawing.Point(114, 572)
        Me.Label_Pre_Dp23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp23.Name = "Label_Pre_Dp23"
        Me.Label_Pre_Dp23.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp23.TabIndex = 876
        Me.Label_Pre_Dp23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT36
        '
        Me.Label_POINT36.BackColor = System.Drawing.Color.White
        Me.Label_POINT36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT36.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT36.Location = New System.Drawing.Point(78, 910)
        Me.Label_POINT36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT36.Name = "Label_POINT36"
        Me.Label_POINT36.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT36.TabIndex = 889
        Me.Label_POINT36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp22
        '
        Me.Label_Pre_Dp22.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp22.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp22.Location = New System.Drawing.Point(114, 546)
        Me.Label_Pre_Dp22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp22.Name = "Label_Pre_Dp22"
        Me.Label_Pre_Dp22.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp22.TabIndex = 875
        Me.Label_Pre_Dp22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp21
        '
        Me.Label_Pre_Dp21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp21.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp21.Location = New System.Drawing.Point(114, 520)
        Me.Label_Pre_Dp21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp21.Name = "Label_Pre_Dp21"
        Me.Label_Pre_Dp21.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp21.TabIndex = 874
        Me.Label_Pre_Dp21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT35
        '
        Me.Label_POINT35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT35.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT35.Location = New System.Drawing.Point(78, 884)
        Me.Label_POINT35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT35.Name = "Label_POINT35"
        Me.Label_POINT35.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT35.TabIndex = 888
        Me.Label_POINT35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp20
        '
        Me.Label_Pre_Dp20.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Dp20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp20.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp20.Location = New System.Drawing.Point(114, 494)
        Me.Label_Pre_Dp20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp20.Name = "Label_Pre_Dp20"
        Me.Label_Pre_Dp20.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp20.TabIndex = 873
        Me.Label_Pre_Dp20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT42
        '
        Me.Label_PORT42.BackColor = System.Drawing.Color.White
        Me.Label_PORT42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT42.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT42.Location = New System.Drawing.Point(42, 1066)
        Me.Label_PORT42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT42.Name = "Label_PORT42"
        Me.Label_PORT42.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT42.TabIndex = 895
        Me.Label_PORT42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pre_Dp19
        '
        Me.Label_Pre_Dp19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Dp19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Dp19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Dp19.ForeColor = System.Drawing.Color.Purple
        Me.Label_Pre_Dp19.Location = New System.Drawing.Point(114, 468)
        Me.Label_Pre_Dp19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Dp19.Name = "Label_Pre_Dp19"
        Me.Label_Pre_Dp19.Size = New System.Drawing.Size(44, 26)
        Me.Label_Pre_Dp19.TabIndex = 872
        Me.Label_Pre_Dp19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT34
        '
        Me.Label_POINT34.BackColor = System.Drawing.Color.White
        Me.Label_POINT34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT34.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT34.Location = New System.Drawing.Point(78, 858)
        Me.Label_POINT34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT34.Name = "Label_POINT34"
    End Sub

End Class
