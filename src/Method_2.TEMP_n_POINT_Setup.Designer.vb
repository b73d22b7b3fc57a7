Partial Class Method_2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox_POINT49
        '
        Me.TextBox_POINT49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT49.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT49.Location = New System.Drawing.Point(96, 1248)
        Me.TextBox_POINT49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT49.Name = "TextBox_POINT49"
        Me.TextBox_POINT49.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT49.TabIndex = 721
        Me.TextBox_POINT49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT41
        '
        Me.TextBox_POINT41.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT41.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT41.Location = New System.Drawing.Point(96, 1040)
        Me.TextBox_POINT41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT41.Name = "TextBox_POINT41"
        Me.TextBox_POINT41.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT41.TabIndex = 727
        Me.TextBox_POINT41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP49
        '
        Me.TextBox_TEMP49.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP49.Location = New System.Drawing.Point(157, 1248)
        Me.TextBox_TEMP49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP49.Name = "TextBox_TEMP49"
        Me.TextBox_TEMP49.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP49.TabIndex = 889
        Me.TextBox_TEMP49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP2
        '
        Me.TextBox_TEMP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP2.Location = New System.Drawing.Point(157, 26)
        Me.TextBox_TEMP2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP2.Name = "TextBox_TEMP2"
        Me.TextBox_TEMP2.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP2.TabIndex = 886
        Me.TextBox_TEMP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.SystemColors.Control
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button45.ForeColor = System.Drawing.Color.Blue
        Me.Button45.Location = New System.Drawing.Point(51, 1144)
        Me.Button45.Margin = New System.Windows.Forms.Padding(0)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(40, 26)
        Me.Button45.TabIndex = 714
        Me.Button45.Text = ">>"
        Me.Button45.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP8
        '
        Me.TextBox_TEMP8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP8.Location = New System.Drawing.Point(157, 182)
        Me.TextBox_TEMP8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP8.Name = "TextBox_TEMP8"
        Me.TextBox_TEMP8.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP8.TabIndex = 884
        Me.TextBox_TEMP8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT48
        '
        Me.TextBox_POINT48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT48.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT48.Location = New System.Drawing.Point(96, 1222)
        Me.TextBox_POINT48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT48.Name = "TextBox_POINT48"
        Me.TextBox_POINT48.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT48.TabIndex = 720
        Me.TextBox_POINT48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP6
        '
        Me.TextBox_TEMP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP6.Location = New System.Drawing.Point(157, 130)
        Me.TextBox_TEMP6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP6.Name = "TextBox_TEMP6"
        Me.TextBox_TEMP6.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP6.TabIndex = 882
        Me.TextBox_TEMP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP47
        '
        Me.TextBox_TEMP47.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP47.Location = New System.Drawing.Point(157, 1196)
        Me.TextBox_TEMP47.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP47.Name = "TextBox_TEMP47"
        Me.TextBox_TEMP47.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP47.TabIndex = 887
        Me.TextBox_TEMP47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP4
        '
        Me.TextBox_TEMP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP4.Location = New System.Drawing.Point(157, 78)
        Me.TextBox_TEMP4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP4.Name = "TextBox_TEMP4"
        Me.TextBox_TEMP4.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP4.TabIndex = 880
        Me.TextBox_TEMP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.SystemColors.Control
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button44.ForeColor = System.Drawing.Color.Blue
        Me.Button44.Location = New System.Drawing.Point(51, 1118)
        Me.Button44.Margin = New System.Windows.Forms.Padding(0)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(40, 26)
        Me.Button44.TabIndex = 713
        Me.Button44.Text = ">>"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP10
        '
        Me.TextBox_TEMP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP10.Location = New System.Drawing.Point(157, 234)
        Me.TextBox_TEMP10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP10.Name = "TextBox_TEMP10"
        Me.TextBox_TEMP10.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP10.TabIndex = 878
        Me.TextBox_TEMP10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT40
        '
        Me.TextBox_POINT40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT40.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT40.Location = New System.Drawing.Point(96, 1014)
        Me.TextBox_POINT40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT40.Name = "TextBox_POINT40"
        Me.TextBox_POINT40.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT40.TabIndex = 728
        Me.TextBox_POINT40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP12
        '
        Me.TextBox_TEMP12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP12.Location = New System.Drawing.Point(157, 286)
        Me.TextBox_TEMP12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP12.Name = "TextBox_TEMP12"
        Me.TextBox_TEMP12.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP12.TabIndex = 876
        Me.TextBox_TEMP12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP45
        '
        Me.TextBox_TEMP45.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP45.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP45.Location = New System.Drawing.Point(157, 1144)
        Me.TextBox_TEMP45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP45.Name = "TextBox_TEMP45"
        Me.TextBox_TEMP45.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP45.TabIndex = 885
        Me.TextBox_TEMP45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP14
        '
        Me.TextBox_TEMP14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP14.Location = New System.Drawing.Point(157, 338)
        Me.TextBox_TEMP14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP14.Name = "TextBox_TEMP14"
        Me.TextBox_TEMP14.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP14.TabIndex = 874
        Me.TextBox_TEMP14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.SystemColors.Control
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button43.ForeColor = System.Drawing.Color.Blue
        Me.Button43.Location = New System.Drawing.Point(51, 1092)
        Me.Button43.Margin = New System.Windows.Forms.Padding(0)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(40, 26)
        Me.Button43.TabIndex = 712
        Me.Button43.Text = ">>"
        Me.Button43.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP16
        '
        Me.TextBox_TEMP16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP16.Location = New System.Drawing.Point(157, 390)
        Me.TextBox_TEMP16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP16.Name = "TextBox_TEMP16"
        Me.TextBox_TEMP16.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP16.TabIndex = 872
        Me.TextBox_TEMP16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.SystemColors.Control
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button42.ForeColor = System.Drawing.Color.Blue
        Me.Button42.Location = New System.Drawing.Point(51, 1066)
        Me.Button42.Margin = New System.Windows.Forms.Padding(0)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(40, 26)
        Me.Button42.TabIndex = 711
        Me.Button42.Text = ">>"
        Me.Button42.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP18
        '
        Me.TextBox_TEMP18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP18.Location = New System.Drawing.Point(157, 442)
        Me.TextBox_TEMP18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP18.Name = "TextBox_TEMP18"
        Me.TextBox_TEMP18.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP18.TabIndex = 870
        Me.TextBox_TEMP18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP43
        '
        Me.TextBox_TEMP43.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP43.Location = New System.Drawing.Point(157, 1092)
        Me.TextBox_TEMP43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP43.Name = "TextBox_TEMP43"
        Me.TextBox_TEMP43.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP43.TabIndex = 883
        Me.TextBox_TEMP43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP20
        '
        Me.TextBox_TEMP20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP20.Location = New System.Drawing.Point(157, 494)
        Me.TextBox_TEMP20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP20.Name = "TextBox_TEMP20"
        Me.TextBox_TEMP20.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP20.TabIndex = 868
        Me.TextBox_TEMP20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT39
        '
        Me.TextBox_POINT39.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT39.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT39.Location = New System.Drawing.Point(96, 988)
        Me.TextBox_POINT39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT39.Name = "TextBox_POINT39"
        Me.TextBox_POINT39.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT39.TabIndex = 730
        Me.TextBox_POINT39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP22
        '
        Me.TextBox_TEMP22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP22.Location = New System.Drawing.Point(157, 546)
        Me.TextBox_TEMP22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP22.Name = "TextBox_TEMP22"
        Me.TextBox_TEMP22.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP22.TabIndex = 866
        Me.TextBox_TEMP22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.SystemColors.Control
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button41.ForeColor = System.Drawing.Color.Blue
        Me.Button41.Location = New System.Drawing.Point(51, 1040)
        Me.Button41.Margin = New System.Windows.Forms.Padding(0)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(40, 26)
        Me.Button41.TabIndex = 710
        Me.Button41.Text = ">>"
        Me.Button41.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP24
        '
        Me.TextBox_TEMP24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP24.Location = New System.Drawing.Point(157, 598)
        Me.TextBox_TEMP24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP24.Name = "TextBox_TEMP24"
        Me.TextBox_TEMP24.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP24.TabIndex = 864
        Me.TextBox_TEMP24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP41
        '
        Me.TextBox_TEMP41.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP41.Location = New System.Drawing.Point(157, 1040)
        Me.TextBox_TEMP41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP41.Name = "TextBox_TEMP41"
        Me.TextBox_TEMP41.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP41.TabIndex = 881
        Me.TextBox_TEMP41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP26
        '
        Me.TextBox_TEMP26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP26.Location = New System.Drawing.Point(157, 650)
        Me.TextBox_TEMP26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP26.Name = "TextBox_TEMP26"
        Me.TextBox_TEMP26.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP26.TabIndex = 862
        Me.TextBox_TEMP26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.SystemColors.Control
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button40.ForeColor = System.Drawing.Color.Blue
        Me.Button40.Location = New System.Drawing.Point(51, 1014)
        Me.Button40.Margin = New System.Windows.Forms.Padding(0)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(40, 26)
        Me.Button40.TabIndex = 709
        Me.Button40.Text = ">>"
        Me.Button40.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP28
        '
        Me.TextBox_TEMP28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP28.Location = New System.Drawing.Point(157, 702)
        Me.TextBox_TEMP28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP28.Name = "TextBox_TEMP28"
        Me.TextBox_TEMP28.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP28.TabIndex = 860
        Me.TextBox_TEMP28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT38
        '
        Me.TextBox_POINT38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT38.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT38.Location = New System.Drawing.Point(96, 962)
        Me.TextBox_POINT38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT38.Name = "TextBox_POINT38"
        Me.TextBox_POINT38.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT38.TabIndex = 739
        Me.TextBox_POINT38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP30
        '
        Me.TextBox_TEMP30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP30.Location = New System.Drawing.Point(157, 754)
        Me.TextBox_TEMP30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP30.Name = "TextBox_TEMP30"
        Me.TextBox_TEMP30.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP30.TabIndex = 858
        Me.TextBox_TEMP30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP39
        '
        Me.TextBox_TEMP39.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP39.Location = New System.Drawing.Point(157, 988)
        Me.TextBox_TEMP39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP39.Name = "TextBox_TEMP39"
        Me.TextBox_TEMP39.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP39.TabIndex = 879
        Me.TextBox_TEMP39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP32
        '
        Me.TextBox_TEMP32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP32.Location = New System.Drawing.Point(157, 806)
        Me.TextBox_TEMP32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP32.Name = "TextBox_TEMP32"
        Me.TextBox_TEMP32.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP32.TabIndex = 856
        Me.TextBox_TEMP32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.SystemColors.Control
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button39.ForeColor = System.Drawing.Color.Blue
        Me.Button39.Location = New System.Drawing.Point(51, 988)
        Me.Button39.Margin = New System.Windows.Forms.Padding(0)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(40, 26)
        Me.Button39.TabIndex = 708
        Me.Button39.Text = ">>"
        Me.Button39.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP34
        '
        Me.TextBox_TEMP34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP34.Location = New System.Drawing.Point(157, 858)
        Me.TextBox_TEMP34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP34.Name = "TextBox_TEMP34"
        Me.TextBox_TEMP34.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP34.TabIndex = 850
        Me.TextBox_TEMP34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP36
        '
        Me.TextBox_TEMP36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP36.Location = New System.Drawing.Point(157, 910)
        Me.TextBox_TEMP36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP36.Name = "TextBox_TEMP36"
        Me.TextBox_TEMP36.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP36.TabIndex = 852
        Me.TextBox_TEMP36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP38
        '
        Me.TextBox_TEMP38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP38.Location = New System.Drawing.Point(157, 962)
        Me.TextBox_TEMP38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP38.Name = "TextBox_TEMP38"
        Me.TextBox_TEMP38.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP38.TabIndex = 854
        Me.TextBox_TEMP38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT45
        '
        Me.TextBox_POINT45.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT45.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT45.Location = New System.Drawing.Point(96, 1144)
        Me.TextBox_POINT45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT45.Name = "TextBox_POINT45"
        Me.TextBox_POINT45.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT45.TabIndex = 717
        Me.TextBox_POINT45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP37
        '
        Me.TextBox_TEMP37.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP37.Location = New System.Drawing.Point(157, 936)
        Me.TextBox_TEMP37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP37.Name = "TextBox_TEMP37"
        Me.TextBox_TEMP37.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP37.TabIndex = 877
        Me.TextBox_TEMP37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.SystemColors.Control
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button38.ForeColor = System.Drawing.Color.Blue
        Me.Button38.Location = New System.Drawing.Point(51, 962)
        Me.Button38.Margin = New System.Windows.Forms.Padding(0)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(40, 26)
        Me.Button38.TabIndex = 707
        Me.Button38.Text = ">>"
        Me.Button38.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP40
        '
        Me.TextBox_TEMP40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP40.Location = New System.Drawing.Point(157, 1014)
        Me.TextBox_TEMP40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP40.Name = "TextBox_TEMP40"
        Me.TextBox_TEMP40.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP40.TabIndex = 848
        Me.TextBox_TEMP40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT30
        '
        Me.TextBox_POINT30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT30.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT30.Location = New System.Drawing.Point(96, 754)
        Me.TextBox_POINT30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT30.Name = "TextBox_POINT30"
        Me.TextBox_POINT30.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT30.TabIndex = 740
        Me.TextBox_POINT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP42
        '
        Me.TextBox_TEMP42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP42.Location = New System.Drawing.Point(157, 1066)
        Me.TextBox_TEMP42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP42.Name = "TextBox_TEMP42"
        Me.TextBox_TEMP42.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP42.TabIndex = 846
        Me.TextBox_TEMP42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP35
        '
        Me.TextBox_TEMP35.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP35.Location = New System.Drawing.Point(157, 884)
        Me.TextBox_TEMP35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP35.Name = "TextBox_TEMP35"
        Me.TextBox_TEMP35.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP35.TabIndex = 875
        Me.TextBox_TEMP35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP44
        '
        Me.TextBox_TEMP44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP44.Location = New System.Drawing.Point(157, 1118)
        Me.TextBox_TEMP44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP44.Name = "TextBox_TEMP44"
        Me.TextBox_TEMP44.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP44.TabIndex = 844
        Me.TextBox_TEMP44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.SystemColors.Control
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button37.ForeColor = System.Drawing.Color.Blue
        Me.Button37.Location = New System.Drawing.Point(51, 936)
        Me.Button37.Margin = New System.Windows.Forms.Padding(0)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(40, 26)
        Me.Button37.TabIndex = 706
        Me.Button37.Text = ">>"
        Me.Button37.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP46
        '
        Me.TextBox_TEMP46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP46.Location = New System.Drawing.Point(157, 1170)
        Me.TextBox_TEMP46.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP46.Name = "TextBox_TEMP46"
        Me.TextBox_TEMP46.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP46.TabIndex = 842
        Me.TextBox_TEMP46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT44
        '
        Me.TextBox_POINT44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT44.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT44.Location = New System.Drawing.Point(96, 1118)
        Me.TextBox_POINT44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT44.Name = "TextBox_POINT44"
        Me.TextBox_POINT44.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT44.TabIndex = 716
        Me.TextBox_POINT44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP48
        '
        Me.TextBox_TEMP48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP48.Location = New System.Drawing.Point(157, 1222)
        Me.TextBox_TEMP48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP48.Name = "TextBox_TEMP48"
        Me.TextBox_TEMP48.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP48.TabIndex = 840
        Me.TextBox_TEMP48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP31
        '
        Me.TextBox_TEMP31.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP31.Location = New System.Drawing.Point(157, 780)
        Me.TextBox_TEMP31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP31.Name = "TextBox_TEMP31"
        Me.TextBox_TEMP31.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP31.TabIndex = 873
        Me.TextBox_TEMP31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.SystemColors.Control
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button36.ForeColor = System.Drawing.Color.Blue
        Me.Button36.Location = New System.Drawing.Point(51, 910)
        Me.Button36.Margin = New System.Windows.Forms.Padding(0)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(40, 26)
        Me.Button36.TabIndex = 705
        Me.Button36.Text = ">>"
        Me.Button36.UseVisualStyleBackColor = False
        '
        'TextBox_POINT37
        '
        Me.TextBox_POINT37.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT37.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT37.Location = New System.Drawing.Point(96, 936)
        Me.TextBox_POINT37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT37.Name = "TextBox_POINT37"
        Me.TextBox_POINT37.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT37.TabIndex = 738
        Me.TextBox_POINT37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP33
        '
        Me.TextBox_TEMP33.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP33.Location = New System.Drawing.Point(157, 832)
        Me.TextBox_TEMP33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP33.Name = "TextBox_TEMP33"
        Me.TextBox_TEMP33.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP33.TabIndex = 871
        Me.TextBox_TEMP33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.SystemColors.Control
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button35.ForeColor = System.Drawing.Color.Blue
        Me.Button35.Location = New System.Drawing.Point(51, 884)
        Me.Button35.Margin = New System.Windows.Forms.Padding(0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(40, 26)
        Me.Button35.TabIndex = 704
        Me.Button35.Text = ">>"
        Me.Button35.UseVisualStyleBackColor = False
        '
        'TextBox_POINT43
        '
        Me.TextBox_POINT43.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT43.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT43.Location = New System.Drawing.Point(96, 1092)
        Me.TextBox_POINT43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT43.Name = "TextBox_POINT43"
        Me.TextBox_POINT43.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT43.TabIndex = 715
        Me.TextBox_POINT43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP29
        '
        Me.TextBox_TEMP29.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP29.Location = New System.Drawing.Point(157, 728)
        Me.TextBox_TEMP29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP29.Name = "TextBox_TEMP29"
        Me.TextBox_TEMP29.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP29.TabIndex = 869
        Me.TextBox_TEMP29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.SystemColors.Control
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Blue
        Me.Button34.Location = New System.Drawing.Point(51, 858)
        Me.Button34.Margin = New System.Windows.Forms.Padding(0)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(40, 26)
        Me.Button34.TabIndex = 703
        Me.Button34.Text = ">>"
        Me.Button34.UseVisualStyleBackColor = False
        '
        'TextBox_POINT28
        '
        Me.TextBox_POINT28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT28.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT28.Location = New System.Drawing.Point(96, 702)
        Me.TextBox_POINT28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT28.Name = "TextBox_POINT28"
        Me.TextBox_POINT28.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT28.TabIndex = 742
        Me.TextBox_POINT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP27
        '
        Me.TextBox_TEMP27.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP27.Location = New System.Drawing.Point(157, 676)
        Me.TextBox_TEMP27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP27.Name = "TextBox_TEMP27"
        Me.TextBox_TEMP27.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP27.TabIndex = 867
        Me.TextBox_TEMP27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.SystemColors.Control
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button33.ForeColor = System.Drawing.Color.Blue
        Me.Button33.Location = New System.Drawing.Point(51, 832)
        Me.Button33.Margin = New System.Windows.Forms.Padding(0)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(40, 26)
        Me.Button33.TabIndex = 702
        Me.Button33.Text = ">>"
        Me.Button33.UseVisualStyleBackColor = False
        '
        'TextBox_POINT35
        '
        Me.TextBox_POINT35.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT35.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT35.Location = New System.Drawing.Point(96, 884)
        Me.TextBox_POINT35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT35.Name = "TextBox_POINT35"
        Me.TextBox_POINT35.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT35.TabIndex = 735
        Me.TextBox_POINT35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP25
        '
        Me.TextBox_TEMP25.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP25.Location = New System.Drawing.Point(157, 624)
        Me.TextBox_TEMP25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP25.Name = "TextBox_TEMP25"
        Me.TextBox_TEMP25.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP25.TabIndex = 865
        Me.TextBox_TEMP25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.SystemColors.Control
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button32.ForeColor = System.Drawing.Color.Blue
        Me.Button32.Location = New System.Drawing.Point(51, 806)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(40, 26)
        Me.Button32.TabIndex = 701
        Me.Button32.Text = ">>"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'TextBox_POINT34
        '
        Me.TextBox_POINT34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT34.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT34.Location = New System.Drawing.Point(96, 858)
        Me.TextBox_POINT34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT34.Name = "TextBox_POINT34"
        Me.TextBox_POINT34.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT34.TabIndex = 736
        Me.TextBox_POINT34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP23
        '
        Me.TextBox_TEMP23.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP23.Location = New System.Drawing.Point(157, 572)
        Me.TextBox_TEMP23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP23.Name = "TextBox_TEMP23"
        Me.TextBox_TEMP23.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP23.TabIndex = 863
        Me.TextBox_TEMP23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.SystemColors.Control
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button31.ForeColor = System.Drawing.Color.Blue
        Me.Button31.Location = New System.Drawing.Point(51, 780)
        Me.Button31.Margin = New System.Windows.Forms.Padding(0)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(40, 26)
        Me.Button31.TabIndex = 700
        Me.Button31.Text = ">>"
        Me.Button31.UseVisualStyleBackColor = False
        '
        'TextBox_POINT33
        '
        Me.TextBox_POINT33.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT33.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT33.Location = New System.Drawing.Point(96, 832)
        Me.TextBox_POINT33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT33.Name = "TextBox_POINT33"
        Me.TextBox_POINT33.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT33.TabIndex = 737
        Me.TextBox_POINT33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP21
        '
        Me.TextBox_TEMP21.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP21.Location = New System.Drawing.Point(157, 520)
        Me.TextBox_TEMP21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP21.Name = "TextBox_TEMP21"
        Me.TextBox_TEMP21.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP21.TabIndex = 861
        Me.TextBox_TEMP21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.SystemColors.Control
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Blue
        Me.Button30.Location = New System.Drawing.Point(51, 754)
        Me.Button30.Margin = New System.Windows.Forms.Padding(0)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(40, 26)
        Me.Button30.TabIndex = 699
        Me.Button30.Text = ">>"
        Me.Button30.UseVisualStyleBackColor = False
        '
        'TextBox_POINT26
        '
        Me.TextBox_POINT26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT26.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT26.Location = New System.Drawing.Point(96, 650)
        Me.TextBox_POINT26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT26.Name = "TextBox_POINT26"
        Me.TextBox_POINT26.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT26.TabIndex = 752
        Me.TextBox_POINT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP19
        '
        Me.TextBox_TEMP19.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP19.Location = New System.Drawing.Point(157, 468)
    End Sub

End Class
