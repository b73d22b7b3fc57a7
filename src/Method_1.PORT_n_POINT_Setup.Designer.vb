Partial Class Method_1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Me.TextBox_POINT33.Location = New System.Drawing.Point(92, 832)
        Me.TextBox_POINT33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT33.Name = "TextBox_POINT33"
        Me.TextBox_POINT33.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT33.TabIndex = 737
        Me.TextBox_POINT33.Text = "33"
        Me.TextBox_POINT33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT26
        '
        Me.TextBox_POINT26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT26.Location = New System.Drawing.Point(92, 650)
        Me.TextBox_POINT26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT26.Name = "TextBox_POINT26"
        Me.TextBox_POINT26.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT26.TabIndex = 752
        Me.TextBox_POINT26.Text = "33"
        Me.TextBox_POINT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT36
        '
        Me.TextBox_POINT36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT36.Location = New System.Drawing.Point(92, 910)
        Me.TextBox_POINT36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT36.Name = "TextBox_POINT36"
        Me.TextBox_POINT36.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT36.TabIndex = 725
        Me.TextBox_POINT36.Text = "33"
        Me.TextBox_POINT36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT27
        '
        Me.TextBox_POINT27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT27.Location = New System.Drawing.Point(92, 676)
        Me.TextBox_POINT27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT27.Name = "TextBox_POINT27"
        Me.TextBox_POINT27.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT27.TabIndex = 741
        Me.TextBox_POINT27.Text = "33"
        Me.TextBox_POINT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT13
        '
        Me.TextBox_POINT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT13.Location = New System.Drawing.Point(92, 312)
        Me.TextBox_POINT13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT13.Name = "TextBox_POINT13"
        Me.TextBox_POINT13.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT13.TabIndex = 753
        Me.TextBox_POINT13.Text = " "
        Me.TextBox_POINT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT32
        '
        Me.TextBox_POINT32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT32.Location = New System.Drawing.Point(92, 806)
        Me.TextBox_POINT32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT32.Name = "TextBox_POINT32"
        Me.TextBox_POINT32.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT32.TabIndex = 731
        Me.TextBox_POINT32.Text = "33"
        Me.TextBox_POINT32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT25
        '
        Me.TextBox_POINT25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT25.Location = New System.Drawing.Point(92, 624)
        Me.TextBox_POINT25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT25.Name = "TextBox_POINT25"
        Me.TextBox_POINT25.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT25.TabIndex = 751
        Me.TextBox_POINT25.Text = "33"
        Me.TextBox_POINT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT11
        '
        Me.TextBox_POINT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT11.Location = New System.Drawing.Point(92, 260)
        Me.TextBox_POINT11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT11.Name = "TextBox_POINT11"
        Me.TextBox_POINT11.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT11.TabIndex = 763
        Me.TextBox_POINT11.Text = " "
        Me.TextBox_POINT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT31
        '
        Me.TextBox_POINT31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT31.Location = New System.Drawing.Point(92, 780)
        Me.TextBox_POINT31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT31.Name = "TextBox_POINT31"
        Me.TextBox_POINT31.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT31.TabIndex = 729
        Me.TextBox_POINT31.Text = "33"
        Me.TextBox_POINT31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT24
        '
        Me.TextBox_POINT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT24.Location = New System.Drawing.Point(92, 598)
        Me.TextBox_POINT24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT24.Name = "TextBox_POINT24"
        Me.TextBox_POINT24.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT24.TabIndex = 750
        Me.TextBox_POINT24.Text = "33"
        Me.TextBox_POINT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT23
        '
        Me.TextBox_POINT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT23.Location = New System.Drawing.Point(92, 572)
        Me.TextBox_POINT23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT23.Name = "TextBox_POINT23"
        Me.TextBox_POINT23.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT23.TabIndex = 749
        Me.TextBox_POINT23.Text = "33"
        Me.TextBox_POINT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT10
        '
        Me.TextBox_POINT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT10.Location = New System.Drawing.Point(92, 234)
        Me.TextBox_POINT10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT10.Name = "TextBox_POINT10"
        Me.TextBox_POINT10.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT10.TabIndex = 762
        Me.TextBox_POINT10.Text = " "
        Me.TextBox_POINT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT22
        '
        Me.TextBox_POINT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT22.Location = New System.Drawing.Point(92, 546)
        Me.TextBox_POINT22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT22.Name = "TextBox_POINT22"
        Me.TextBox_POINT22.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT22.TabIndex = 748
        Me.TextBox_POINT22.Text = "33"
        Me.TextBox_POINT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT21
        '
        Me.TextBox_POINT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT21.Location = New System.Drawing.Point(92, 520)
        Me.TextBox_POINT21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT21.Name = "TextBox_POINT21"
        Me.TextBox_POINT21.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT21.TabIndex = 747
        Me.TextBox_POINT21.Text = "33"
        Me.TextBox_POINT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT9
        '
        Me.TextBox_POINT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT9.Location = New System.Drawing.Point(92, 208)
        Me.TextBox_POINT9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT9.Name = "TextBox_POINT9"
        Me.TextBox_POINT9.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT9.TabIndex = 761
        Me.TextBox_POINT9.Text = " "
        Me.TextBox_POINT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT20
        '
        Me.TextBox_POINT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT20.Location = New System.Drawing.Point(92, 494)
        Me.TextBox_POINT20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT20.Name = "TextBox_POINT20"
        Me.TextBox_POINT20.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT20.TabIndex = 746
        Me.TextBox_POINT20.Text = "33"
        Me.TextBox_POINT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_TP2
        '
        Me.Label_TP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP2.Location = New System.Drawing.Point(5, 26)
        Me.Label_TP2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP2.Name = "Label_TP2"
        Me.Label_TP2.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP2.TabIndex = 8
        Me.Label_TP2.Text = "2"
        Me.Label_TP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_POINT17
        '
        Me.TextBox_POINT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT17.Location = New System.Drawing.Point(92, 416)
        Me.TextBox_POINT17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT17.Name = "TextBox_POINT17"
        Me.TextBox_POINT17.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT17.TabIndex = 745
        Me.TextBox_POINT17.Text = "33"
        Me.TextBox_POINT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT8
        '
        Me.TextBox_POINT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT8.Location = New System.Drawing.Point(92, 182)
        Me.TextBox_POINT8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT8.Name = "TextBox_POINT8"
        Me.TextBox_POINT8.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT8.TabIndex = 760
        Me.TextBox_POINT8.Text = " "
        Me.TextBox_POINT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT14
        '
        Me.TextBox_POINT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT14.Location = New System.Drawing.Point(92, 338)
        Me.TextBox_POINT14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT14.Name = "TextBox_POINT14"
        Me.TextBox_POINT14.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT14.TabIndex = 743
        Me.TextBox_POINT14.Text = "33"
        Me.TextBox_POINT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_TP3
        '
        Me.Label_TP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP3.Location = New System.Drawing.Point(5, 52)
        Me.Label_TP3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP3.Name = "Label_TP3"
        Me.Label_TP3.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP3.TabIndex = 9
        Me.Label_TP3.Text = "3"
        Me.Label_TP3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_POINT7
        '
        Me.TextBox_POINT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT7.Location = New System.Drawing.Point(92, 156)
        Me.TextBox_POINT7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT7.Name = "TextBox_POINT7"
        Me.TextBox_POINT7.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT7.TabIndex = 759
        Me.TextBox_POINT7.Text = " "
        Me.TextBox_POINT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT12
        '
        Me.TextBox_POINT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT12.Location = New System.Drawing.Point(92, 286)
        Me.TextBox_POINT12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT12.Name = "TextBox_POINT12"
        Me.TextBox_POINT12.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT12.TabIndex = 744
        Me.TextBox_POINT12.Text = " "
        Me.TextBox_POINT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_TP4
        '
        Me.Label_TP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP4.Location = New System.Drawing.Point(5, 78)
        Me.Label_TP4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP4.Name = "Label_TP4"
        Me.Label_TP4.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP4.TabIndex = 10
        Me.Label_TP4.Text = "4"
        Me.Label_TP4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_POINT6
        '
        Me.TextBox_POINT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT6.Location = New System.Drawing.Point(92, 130)
        Me.TextBox_POINT6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT6.Name = "TextBox_POINT6"
        Me.TextBox_POINT6.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT6.TabIndex = 758
        Me.TextBox_POINT6.Text = " "
        Me.TextBox_POINT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT18
        '
        Me.TextBox_POINT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT18.Location = New System.Drawing.Point(92, 442)
        Me.TextBox_POINT18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT18.Name = "TextBox_POINT18"
        Me.TextBox_POINT18.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT18.TabIndex = 734
        Me.TextBox_POINT18.Text = "33"
        Me.TextBox_POINT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_TP5
        '
        Me.Label_TP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP5.Location = New System.Drawing.Point(5, 104)
        Me.Label_TP5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP5.Name = "Label_TP5"
        Me.Label_TP5.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP5.TabIndex = 11
        Me.Label_TP5.Text = "5"
        Me.Label_TP5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_POINT5
        '
        Me.TextBox_POINT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT5.Location = New System.Drawing.Point(92, 104)
        Me.TextBox_POINT5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT5.Name = "TextBox_POINT5"
        Me.TextBox_POINT5.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT5.TabIndex = 757
        Me.TextBox_POINT5.Text = " "
        Me.TextBox_POINT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT49
        '
        Me.TextBox_PORT49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT49.Location = New System.Drawing.Point(47, 1248)
        Me.TextBox_PORT49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT49.Name = "TextBox_PORT49"
        Me.TextBox_PORT49.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT49.TabIndex = 672
        Me.TextBox_PORT49.Text = "22"
        Me.TextBox_PORT49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT15
        '
        Me.TextBox_POINT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT15.Location = New System.Drawing.Point(92, 364)
        Me.TextBox_POINT15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT15.Name = "TextBox_POINT15"
        Me.TextBox_POINT15.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT15.TabIndex = 733
        Me.TextBox_POINT15.Text = "33"
        Me.TextBox_POINT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT4
        '
        Me.TextBox_POINT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT4.Location = New System.Drawing.Point(92, 78)
        Me.TextBox_POINT4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT4.Name = "TextBox_POINT4"
        Me.TextBox_POINT4.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT4.TabIndex = 756
        Me.TextBox_POINT4.Text = " "
        Me.TextBox_POINT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT41
        '
        Me.TextBox_PORT41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT41.Location = New System.Drawing.Point(47, 1040)
        Me.TextBox_PORT41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT41.Name = "TextBox_PORT41"
        Me.TextBox_PORT41.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT41.TabIndex = 680
        Me.TextBox_PORT41.Text = "22"
        Me.TextBox_PORT41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT3
        '
        Me.TextBox_POINT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT3.Location = New System.Drawing.Point(92, 52)
        Me.TextBox_POINT3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT3.Name = "TextBox_POINT3"
        Me.TextBox_POINT3.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT3.TabIndex = 755
        Me.TextBox_POINT3.Text = " "
        Me.TextBox_POINT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT19
        '
        Me.TextBox_POINT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT19.Location = New System.Drawing.Point(92, 468)
        Me.TextBox_POINT19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT19.Name = "TextBox_POINT19"
        Me.TextBox_POINT19.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT19.TabIndex = 724
        Me.TextBox_POINT19.Text = "33"
        Me.TextBox_POINT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT1
        '
        Me.TextBox_PORT1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_PORT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT1.Location = New System.Drawing.Point(47, 0)
        Me.TextBox_PORT1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT1.Name = "TextBox_PORT1"
        Me.TextBox_PORT1.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT1.TabIndex = 713
        Me.TextBox_PORT1.Text = " "
        Me.TextBox_PORT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT2
        '
        Me.TextBox_POINT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT2.Location = New System.Drawing.Point(92, 26)
        Me.TextBox_POINT2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT2.Name = "TextBox_POINT2"
        Me.TextBox_POINT2.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT2.TabIndex = 754
        Me.TextBox_POINT2.Text = " "
        Me.TextBox_POINT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT48
        '
        Me.TextBox_PORT48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT48.Location = New System.Drawing.Point(47, 1222)
        Me.TextBox_PORT48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT48.Name = "TextBox_PORT48"
        Me.TextBox_PORT48.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT48.TabIndex = 671
        Me.TextBox_PORT48.Text = "22"
        Me.TextBox_PORT48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT33
        '
        Me.TextBox_PORT33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT33.Location = New System.Drawing.Point(47, 832)
        Me.TextBox_PORT33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT33.Name = "TextBox_PORT33"
        Me.TextBox_PORT33.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT33.TabIndex = 688
        Me.TextBox_PORT33.Text = "22"
        Me.TextBox_PORT33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT47
        '
        Me.TextBox_PORT47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT47.Location = New System.Drawing.Point(47, 1196)
        Me.TextBox_PORT47.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT47.Name = "TextBox_PORT47"
        Me.TextBox_PORT47.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT47.TabIndex = 670
        Me.TextBox_PORT47.Text = "22"
        Me.TextBox_PORT47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT16
        '
        Me.TextBox_POINT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT16.Location = New System.Drawing.Point(92, 390)
        Me.TextBox_POINT16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT16.Name = "TextBox_POINT16"
        Me.TextBox_POINT16.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT16.TabIndex = 723
        Me.TextBox_POINT16.Text = "33"
        Me.TextBox_POINT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT40
        '
        Me.TextBox_PORT40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT40.Location = New System.Drawing.Point(47, 1014)
        Me.TextBox_PORT40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT40.Name = "TextBox_PORT40"
        Me.TextBox_PORT40.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT40.TabIndex = 679
        Me.TextBox_PORT40.Text = "22"
        Me.TextBox_PORT40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT46
        '
        Me.TextBox_PORT46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT46.Location = New System.Drawing.Point(47, 1170)
        Me.TextBox_PORT46.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT46.Name = "TextBox_PORT46"
        Me.TextBox_PORT46.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT46.TabIndex = 669
        Me.TextBox_PORT46.Text = "22"
        Me.TextBox_PORT46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT25
        '
        Me.TextBox_PORT25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT25.Location = New System.Drawing.Point(47, 624)
        Me.TextBox_PORT25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT25.Name = "TextBox_PORT25"
        Me.TextBox_PORT25.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT25.TabIndex = 696
        Me.TextBox_PORT25.Text = "22"
        Me.TextBox_PORT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT44
        '
        Me.TextBox_PORT44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT44.Location = New System.Drawing.Point(47, 1118)
        Me.TextBox_PORT44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT44.Name = "TextBox_PORT44"
        Me.TextBox_PORT44.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT44.TabIndex = 668
        Me.TextBox_PORT44.Text = "22"
        Me.TextBox_PORT44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT39
        '
        Me.TextBox_PORT39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT39.Location = New System.Drawing.Point(47, 988)
        Me.TextBox_PORT39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT39.Name = "TextBox_PORT39"
        Me.TextBox_PORT39.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT39.TabIndex = 678
        Me.TextBox_PORT39.Text = "22"
        Me.TextBox_PORT39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT45
        '
        Me.TextBox_PORT45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT45.Location = New System.Drawing.Point(47, 1144)
        Me.TextBox_PORT45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT45.Name = "TextBox_PORT45"
        Me.TextBox_PORT45.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT45.TabIndex = 667
        Me.TextBox_PORT45.Text = "22"
        Me.TextBox_PORT45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT32
        '
        Me.TextBox_PORT32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT32.Location = New System.Drawing.Point(47, 806)
        Me.TextBox_PORT32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT32.Name = "TextBox_PORT32"
        Me.TextBox_PORT32.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT32.TabIndex = 687
        Me.TextBox_PORT32.Text = "22"
        Me.TextBox_PORT32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT43
        '
        Me.TextBox_PORT43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT43.Location = New System.Drawing.Point(47, 1092)
        Me.TextBox_PORT43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT43.Name = "TextBox_PORT43"
        Me.TextBox_PORT43.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT43.TabIndex = 666
        Me.TextBox_PORT43.Text = "22"
        Me.TextBox_PORT43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT38
        '
        Me.TextBox_PORT38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT38.Location = New System.Drawing.Point(47, 962)
        Me.TextBox_PORT38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT38.Name = "TextBox_PORT38"
        Me.TextBox_PORT38.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT38.TabIndex = 677
        Me.TextBox_PORT38.Text = "22"
        Me.TextBox_PORT38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT42
        '
        Me.TextBox_PORT42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT42.Location = New System.Drawing.Point(47, 1066)
        Me.TextBox_PORT42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT42.Name = "TextBox_PORT42"
        Me.TextBox_PORT42.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT42.TabIndex = 665
        Me.TextBox_PORT42.Text = "22"
        Me.TextBox_PORT42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT17
        '
        Me.TextBox_PORT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT17.Location = New System.Drawing.Point(47, 416)
        Me.TextBox_PORT17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT17.Name = "TextBox_PORT17"
        Me.TextBox_PORT17.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT17.TabIndex = 704
        Me.TextBox_PORT17.Text = "22"
        Me.TextBox_PORT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT37
        '
        Me.TextBox_PORT37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT37.Location = New System.Drawing.Point(47, 936)
        Me.TextBox_PORT37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT37.Name = "TextBox_PORT37"
        Me.TextBox_PORT37.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT37.TabIndex = 676
        Me.TextBox_PORT37.Text = "22"
        Me.TextBox_PORT37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT31
        '
        Me.TextBox_PORT31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT31.Location = New System.Drawing.Point(47, 780)
        Me.TextBox_PORT31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT31.Name = "TextBox_PORT31"
        Me.TextBox_PORT31.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT31.TabIndex = 686
        Me.TextBox_PORT31.Text = "22"
        Me.TextBox_PORT31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT36
        '
        Me.TextBox_PORT36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT36.Location = New System.Drawing.Point(47, 910)
        Me.TextBox_PORT36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT36.Name = "TextBox_PORT36"
        Me.TextBox_PORT36.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT36.TabIndex = 675
        Me.TextBox_PORT36.Text = "22"
        Me.TextBox_PORT36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT24
        '
        Me.TextBox_PORT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT24.Location = New System.Drawing.Point(47, 598)
        Me.TextBox_PORT24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT24.Name = "TextBox_PORT24"
        Me.TextBox_PORT24.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT24.TabIndex = 695
        Me.TextBox_PORT24.Text = "22"
        Me.TextBox_PORT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT35
        '
        Me.TextBox_PORT35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT35.Location = New System.Drawing.Point(47, 884)
        Me.TextBox_PORT35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT35.Name = "TextBox_PORT35"
        Me.TextBox_PORT35.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT35.TabIndex = 674
        Me.TextBox_PORT35.Text = "22"
        Me.TextBox_PORT35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT30
        '
        Me.TextBox_PORT30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT30.Location = New System.Drawing.Point(47, 754)
        Me.TextBox_PORT30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT30.Name = "TextBox_PORT30"
        Me.TextBox_PORT30.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT30.TabIndex = 685
        Me.TextBox_PORT30.Text = "22"
        Me.TextBox_PORT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT34
        '
        Me.TextBox_PORT34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT34.Location = New System.Drawing.Point(47, 858)
        Me.TextBox_PORT34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT34.Name = "TextBox_PORT34"
        Me.TextBox_PORT34.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT34.TabIndex = 673
        Me.TextBox_PORT34.Text = "22"
        Me.TextBox_PORT34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT9
        '
        Me.TextBox_PORT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT9.Location = New System.Drawing.Point(47, 208)
        Me.TextBox_PORT9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT9.Name = "TextBox_PORT9"
        Me.TextBox_PORT9.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT9.TabIndex = 712
        Me.TextBox_PORT9.Text = " "
        Me.TextBox_PORT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT29
        '
        Me.TextBox_PORT29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT29.Location = New System.Drawing.Point(47, 728)
        Me.TextBox_PORT29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT29.Name = "TextBox_PORT29"
        Me.TextBox_PORT29.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT29.TabIndex = 684
        Me.TextBox_PORT29.Text = "22"
        Me.TextBox_PORT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT23
        '
        Me.TextBox_PORT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT23.Location = New System.Drawing.Point(47, 572)
        Me.TextBox_PORT23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT23.Name = "TextBox_PORT23"
        Me.TextBox_PORT23.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT23.TabIndex = 694
        Me.TextBox_PORT23.Text = "22"
        Me.TextBox_PORT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT28
        '
        Me.TextBox_PORT28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT28.Location = New System.Drawing.Point(47, 702)
        Me.TextBox_PORT28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT28.Name = "TextBox_PORT28"
        Me.TextBox_PORT28.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT28.TabIndex = 683
        Me.TextBox_PORT28.Text = "22"
        Me.TextBox_PORT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT16
        '
        Me.TextBox_PORT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT16.Location = New System.Drawing.Point(47, 390)
        Me.TextBox_PORT16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT16.Name = "TextBox_PORT16"
        Me.TextBox_PORT16.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT16.TabIndex = 703
        Me.TextBox_PORT16.Text = "22"
        Me.TextBox_PORT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT27
        '
        Me.TextBox_PORT27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT27.Location = New System.Drawing.Point(47, 676)
        Me.TextBox_PORT27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT27.Name = "TextBox_PORT27"
        Me.TextBox_PORT27.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT27.TabIndex = 682
        Me.TextBox_PORT27.Text = "22"
        Me.TextBox_PORT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT22
        '
        Me.TextBox_PORT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT22.Location = New System.Drawing.Point(47, 546)
        Me.TextBox_PORT22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT22.Name = "TextBox_PORT22"
        Me.TextBox_PORT22.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT22.TabIndex = 693
        Me.TextBox_PORT22.Text = "22"
        Me.TextBox_PORT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT26
        '
        Me.TextBox_PORT26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT26.Location = New System.Drawing.Point(47, 650)
        Me.TextBox_PORT26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT26.Name = "TextBox_PORT26"
        Me.TextBox_PORT26.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT26.TabIndex = 681
        Me.TextBox_PORT26.Text = "22"
        Me.TextBox_PORT26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT21
        '
        Me.TextBox_PORT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT21.Location = New System.Drawing.Point(47, 520)
        Me.TextBox_PORT21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT21.Name = "TextBox_PORT21"
        Me.TextBox_PORT21.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT21.TabIndex = 692
        Me.TextBox_PORT21.Text = "22"
        Me.TextBox_PORT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT15
        '
        Me.TextBox_PORT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT15.Location = New System.Drawing.Point(47, 364)
        Me.TextBox_PORT15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT15.Name = "TextBox_PORT15"
        Me.TextBox_PORT15.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT15.TabIndex = 702
        Me.TextBox_PORT15.Text = "22"
        Me.TextBox_PORT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT20
        '
        Me.TextBox_PORT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT20.Location = New System.Drawing.Point(47, 494)
        Me.TextBox_PORT20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT20.Name = "TextBox_PORT20"
        Me.TextBox_PORT20.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT20.TabIndex = 691
        Me.TextBox_PORT20.Text = "22"
        Me.TextBox_PORT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT8
        '
        Me.TextBox_PORT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT8.Location = New System.Drawing.Point(47, 182)
        Me.TextBox_PORT8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT8.Name = "TextBox_PORT8"
        Me.TextBox_PORT8.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT8.TabIndex = 711
        Me.TextBox_PORT8.Text = " "
        Me.TextBox_PORT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT19
        '
        Me.TextBox_PORT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT19.Location = New System.Drawing.Point(47, 468)
        Me.TextBox_PORT19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT19.Name = "TextBox_PORT19"
        Me.TextBox_PORT19.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT19.TabIndex = 690
        Me.TextBox_PORT19.Text = "22"
        Me.TextBox_PORT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT14
        '
        Me.TextBox_PORT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT14.Location = New System.Drawing.Point(47, 338)
        Me.TextBox_PORT14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT14.Name = "TextBox_PORT14"
        Me.TextBox_PORT14.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT14.TabIndex = 701
        Me.TextBox_PORT14.Text = "22"
        Me.TextBox_PORT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT18
        '
        Me.TextBox_PORT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT18.Location = New System.Drawing.Point(47, 442)
        Me.TextBox_PORT18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT18.Name = "TextBox_PORT18"
        Me.TextBox_PORT18.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT18.TabIndex = 689
        Me.TextBox_PORT18.Text = "22"
        Me.TextBox_PORT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT13
        '
        Me.TextBox_PORT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT13.Location = New System.Drawing.Point(47, 312)
        Me.TextBox_PORT13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT13.Name = "TextBox_PORT13"
        Me.TextBox_PORT13.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT13.TabIndex = 700
        Me.TextBox_PORT13.Text = " "
        Me.TextBox_PORT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT7
        '
        Me.TextBox_PORT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT7.Location = New System.Drawing.Point(47, 156)
        Me.TextBox_PORT7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT7.Name = "TextBox_PORT7"
        Me.TextBox_PORT7.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT7.TabIndex = 710
        Me.TextBox_PORT7.Text = " "
        Me.TextBox_PORT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT12
        '
        Me.TextBox_PORT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT12.Location = New System.Drawing.Point(47, 286)
        Me.TextBox_PORT12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT12.Name = "TextBox_PORT12"
        Me.TextBox_PORT12.Size = New System.Drawing.Size(35, 26)
    End Sub
End Class
