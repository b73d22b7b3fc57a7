Partial Class Method_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.TextBox_PORT12.TabIndex = 699
        Me.TextBox_PORT12.Text = " "
        Me.TextBox_PORT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT1
        '
        Me.TextBox_POINT1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_POINT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT1.Location = New System.Drawing.Point(92, 0)
        Me.TextBox_POINT1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT1.Name = "TextBox_POINT1"
        Me.TextBox_POINT1.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT1.TabIndex = 714
        Me.TextBox_POINT1.Text = " "
        Me.TextBox_POINT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT11
        '
        Me.TextBox_PORT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT11.Location = New System.Drawing.Point(47, 260)
        Me.TextBox_PORT11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT11.Name = "TextBox_PORT11"
        Me.TextBox_PORT11.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT11.TabIndex = 698
        Me.TextBox_PORT11.Text = " "
        Me.TextBox_PORT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT6
        '
        Me.TextBox_PORT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT6.Location = New System.Drawing.Point(47, 130)
        Me.TextBox_PORT6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT6.Name = "TextBox_PORT6"
        Me.TextBox_PORT6.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT6.TabIndex = 709
        Me.TextBox_PORT6.Text = " "
        Me.TextBox_PORT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT10
        '
        Me.TextBox_PORT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT10.Location = New System.Drawing.Point(47, 234)
        Me.TextBox_PORT10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT10.Name = "TextBox_PORT10"
        Me.TextBox_PORT10.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT10.TabIndex = 697
        Me.TextBox_PORT10.Text = " "
        Me.TextBox_PORT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT4
        '
        Me.TextBox_PORT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT4.Location = New System.Drawing.Point(47, 78)
        Me.TextBox_PORT4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT4.Name = "TextBox_PORT4"
        Me.TextBox_PORT4.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT4.TabIndex = 707
        Me.TextBox_PORT4.Text = " "
        Me.TextBox_PORT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT3
        '
        Me.TextBox_PORT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT3.Location = New System.Drawing.Point(47, 52)
        Me.TextBox_PORT3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT3.Name = "TextBox_PORT3"
        Me.TextBox_PORT3.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT3.TabIndex = 706
        Me.TextBox_PORT3.Text = " "
        Me.TextBox_PORT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT2
        '
        Me.TextBox_PORT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT2.Location = New System.Drawing.Point(47, 26)
        Me.TextBox_PORT2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT2.Name = "TextBox_PORT2"
        Me.TextBox_PORT2.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT2.TabIndex = 705
        Me.TextBox_PORT2.Text = " "
        Me.TextBox_PORT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_TP6
        '
        Me.Label_TP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP6.Location = New System.Drawing.Point(5, 130)
        Me.Label_TP6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP6.Name = "Label_TP6"
        Me.Label_TP6.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP6.TabIndex = 12
        Me.Label_TP6.Text = "6"
        Me.Label_TP6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP8
        '
        Me.Label_TP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP8.Location = New System.Drawing.Point(5, 182)
        Me.Label_TP8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP8.Name = "Label_TP8"
        Me.Label_TP8.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP8.TabIndex = 14
        Me.Label_TP8.Text = "8"
        Me.Label_TP8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP7
        '
        Me.Label_TP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP7.Location = New System.Drawing.Point(5, 156)
        Me.Label_TP7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP7.Name = "Label_TP7"
        Me.Label_TP7.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP7.TabIndex = 13
        Me.Label_TP7.Text = "7"
        Me.Label_TP7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP9
        '
        Me.Label_TP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP9.Location = New System.Drawing.Point(5, 208)
        Me.Label_TP9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP9.Name = "Label_TP9"
        Me.Label_TP9.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP9.TabIndex = 15
        Me.Label_TP9.Text = "9"
        Me.Label_TP9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP10
        '
        Me.Label_TP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP10.Location = New System.Drawing.Point(5, 234)
        Me.Label_TP10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP10.Name = "Label_TP10"
        Me.Label_TP10.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP10.TabIndex = 16
        Me.Label_TP10.Text = "10"
        Me.Label_TP10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP12
        '
        Me.Label_TP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP12.Location = New System.Drawing.Point(5, 286)
        Me.Label_TP12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP12.Name = "Label_TP12"
        Me.Label_TP12.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP12.TabIndex = 18
        Me.Label_TP12.Text = "12"
        Me.Label_TP12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP13
        '
        Me.Label_TP13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP13.Location = New System.Drawing.Point(5, 312)
        Me.Label_TP13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP13.Name = "Label_TP13"
        Me.Label_TP13.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP13.TabIndex = 19
        Me.Label_TP13.Text = "1"
        Me.Label_TP13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP14
        '
        Me.Label_TP14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP14.Location = New System.Drawing.Point(5, 338)
        Me.Label_TP14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP14.Name = "Label_TP14"
        Me.Label_TP14.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP14.TabIndex = 20
        Me.Label_TP14.Text = "1"
        Me.Label_TP14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP15
        '
        Me.Label_TP15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP15.Location = New System.Drawing.Point(5, 364)
        Me.Label_TP15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP15.Name = "Label_TP15"
        Me.Label_TP15.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP15.TabIndex = 21
        Me.Label_TP15.Text = "15"
        Me.Label_TP15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP16
        '
        Me.Label_TP16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP16.Location = New System.Drawing.Point(5, 390)
        Me.Label_TP16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP16.Name = "Label_TP16"
        Me.Label_TP16.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP16.TabIndex = 22
        Me.Label_TP16.Text = "1"
        Me.Label_TP16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP17
        '
        Me.Label_TP17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP17.Location = New System.Drawing.Point(5, 416)
        Me.Label_TP17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP17.Name = "Label_TP17"
        Me.Label_TP17.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP17.TabIndex = 23
        Me.Label_TP17.Text = "1"
        Me.Label_TP17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP18
        '
        Me.Label_TP18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP18.Location = New System.Drawing.Point(5, 442)
        Me.Label_TP18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP18.Name = "Label_TP18"
        Me.Label_TP18.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP18.TabIndex = 24
        Me.Label_TP18.Text = "1"
        Me.Label_TP18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP19
        '
        Me.Label_TP19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP19.Location = New System.Drawing.Point(5, 468)
        Me.Label_TP19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP19.Name = "Label_TP19"
        Me.Label_TP19.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP19.TabIndex = 25
        Me.Label_TP19.Text = "1"
        Me.Label_TP19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP20
        '
        Me.Label_TP20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP20.Location = New System.Drawing.Point(5, 494)
        Me.Label_TP20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP20.Name = "Label_TP20"
        Me.Label_TP20.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP20.TabIndex = 26
        Me.Label_TP20.Text = "20"
        Me.Label_TP20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_TP21
        '
        Me.Label_TP21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP21.Location = New System.Drawing.Point(5, 520)
        Me.Label_TP21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP21.Name = "Label_TP21"
        Me.Label_TP21.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP21.TabIndex = 27
        Me.Label_TP21.Text = "1"
        Me.Label_TP21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP22
        '
        Me.Label_TP22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP22.Location = New System.Drawing.Point(5, 546)
        Me.Label_TP22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP22.Name = "Label_TP22"
        Me.Label_TP22.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP22.TabIndex = 28
        Me.Label_TP22.Text = "1"
        Me.Label_TP22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP23
        '
        Me.Label_TP23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP23.Location = New System.Drawing.Point(5, 572)
        Me.Label_TP23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP23.Name = "Label_TP23"
        Me.Label_TP23.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP23.TabIndex = 29
        Me.Label_TP23.Text = "1"
        Me.Label_TP23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP24
        '
        Me.Label_TP24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP24.Location = New System.Drawing.Point(5, 598)
        Me.Label_TP24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP24.Name = "Label_TP24"
        Me.Label_TP24.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP24.TabIndex = 30
        Me.Label_TP24.Text = "1"
        Me.Label_TP24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP25
        '
        Me.Label_TP25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP25.Location = New System.Drawing.Point(5, 624)
        Me.Label_TP25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP25.Name = "Label_TP25"
        Me.Label_TP25.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP25.TabIndex = 31
        Me.Label_TP25.Text = "25"
        Me.Label_TP25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP26
        '
        Me.Label_TP26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP26.Location = New System.Drawing.Point(5, 650)
        Me.Label_TP26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP26.Name = "Label_TP26"
        Me.Label_TP26.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP26.TabIndex = 32
        Me.Label_TP26.Text = "1"
        Me.Label_TP26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP27
        '
        Me.Label_TP27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP27.Location = New System.Drawing.Point(5, 676)
        Me.Label_TP27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP27.Name = "Label_TP27"
        Me.Label_TP27.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP27.TabIndex = 33
        Me.Label_TP27.Text = "1"
        Me.Label_TP27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP28
        '
        Me.Label_TP28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP28.Location = New System.Drawing.Point(5, 702)
        Me.Label_TP28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP28.Name = "Label_TP28"
        Me.Label_TP28.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP28.TabIndex = 34
        Me.Label_TP28.Text = "1"
        Me.Label_TP28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP29
        '
        Me.Label_TP29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP29.Location = New System.Drawing.Point(5, 728)
        Me.Label_TP29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP29.Name = "Label_TP29"
        Me.Label_TP29.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP29.TabIndex = 35
        Me.Label_TP29.Text = "1"
        Me.Label_TP29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP30
        '
        Me.Label_TP30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP30.Location = New System.Drawing.Point(5, 754)
        Me.Label_TP30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP30.Name = "Label_TP30"
        Me.Label_TP30.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP30.TabIndex = 36
        Me.Label_TP30.Text = "30"
        Me.Label_TP30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP31
        '
        Me.Label_TP31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP31.Location = New System.Drawing.Point(5, 780)
        Me.Label_TP31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP31.Name = "Label_TP31"
        Me.Label_TP31.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP31.TabIndex = 37
        Me.Label_TP31.Text = "1"
        Me.Label_TP31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP32
        '
        Me.Label_TP32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP32.Location = New System.Drawing.Point(5, 806)
        Me.Label_TP32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP32.Name = "Label_TP32"
        Me.Label_TP32.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP32.TabIndex = 38
        Me.Label_TP32.Text = "1"
        Me.Label_TP32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP33
        '
        Me.Label_TP33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP33.Location = New System.Drawing.Point(5, 832)
        Me.Label_TP33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP33.Name = "Label_TP33"
        Me.Label_TP33.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP33.TabIndex = 39
        Me.Label_TP33.Text = "1"
        Me.Label_TP33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP34
        '
        Me.Label_TP34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP34.Location = New System.Drawing.Point(5, 858)
        Me.Label_TP34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP34.Name = "Label_TP34"
        Me.Label_TP34.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP34.TabIndex = 40
        Me.Label_TP34.Text = "1"
        Me.Label_TP34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP35
        '
        Me.Label_TP35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP35.Location = New System.Drawing.Point(5, 884)
        Me.Label_TP35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP35.Name = "Label_TP35"
        Me.Label_TP35.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP35.TabIndex = 41
        Me.Label_TP35.Text = "35"
        Me.Label_TP35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP36
        '
        Me.Label_TP36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP36.Location = New System.Drawing.Point(5, 910)
        Me.Label_TP36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP36.Name = "Label_TP36"
        Me.Label_TP36.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP36.TabIndex = 42
        Me.Label_TP36.Text = "1"
        Me.Label_TP36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP37
        '
        Me.Label_TP37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP37.Location = New System.Drawing.Point(5, 936)
        Me.Label_TP37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP37.Name = "Label_TP37"
        Me.Label_TP37.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP37.TabIndex = 43
        Me.Label_TP37.Text = "1"
        Me.Label_TP37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP38
        '
        Me.Label_TP38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP38.Location = New System.Drawing.Point(5, 962)
        Me.Label_TP38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP38.Name = "Label_TP38"
        Me.Label_TP38.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP38.TabIndex = 44
        Me.Label_TP38.Text = "1"
        Me.Label_TP38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP49
        '
        Me.Label_TP49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP49.Location = New System.Drawing.Point(5, 1248)
        Me.Label_TP49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP49.Name = "Label_TP49"
        Me.Label_TP49.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP49.TabIndex = 55
        Me.Label_TP49.Text = "49"
        Me.Label_TP49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP48
        '
        Me.Label_TP48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP48.Location = New System.Drawing.Point(5, 1222)
        Me.Label_TP48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP48.Name = "Label_TP48"
        Me.Label_TP48.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP48.TabIndex = 54
        Me.Label_TP48.Text = "1"
        Me.Label_TP48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP47
        '
        Me.Label_TP47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP47.Location = New System.Drawing.Point(5, 1196)
        Me.Label_TP47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP47.Name = "Label_TP47"
        Me.Label_TP47.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP47.TabIndex = 53
        Me.Label_TP47.Text = "1"
        Me.Label_TP47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP46
        '
        Me.Label_TP46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP46.Location = New System.Drawing.Point(5, 1170)
        Me.Label_TP46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP46.Name = "Label_TP46"
        Me.Label_TP46.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP46.TabIndex = 52
        Me.Label_TP46.Text = "1"
        Me.Label_TP46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP45
        '
        Me.Label_TP45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP45.Location = New System.Drawing.Point(5, 1144)
        Me.Label_TP45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP45.Name = "Label_TP45"
        Me.Label_TP45.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP45.TabIndex = 51
        Me.Label_TP45.Text = "45"
        Me.Label_TP45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP44
        '
        Me.Label_TP44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP44.Location = New System.Drawing.Point(5, 1118)
        Me.Label_TP44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP44.Name = "Label_TP44"
        Me.Label_TP44.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP44.TabIndex = 50
        Me.Label_TP44.Text = "1"
        Me.Label_TP44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP43
        '
        Me.Label_TP43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP43.Location = New System.Drawing.Point(5, 1092)
        Me.Label_TP43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP43.Name = "Label_TP43"
        Me.Label_TP43.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP43.TabIndex = 49
        Me.Label_TP43.Text = "1"
        Me.Label_TP43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP42
        '
        Me.Label_TP42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP42.Location = New System.Drawing.Point(5, 1066)
        Me.Label_TP42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP42.Name = "Label_TP42"
        Me.Label_TP42.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP42.TabIndex = 48
        Me.Label_TP42.Text = "1"
        Me.Label_TP42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP41
        '
        Me.Label_TP41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP41.Location = New System.Drawing.Point(5, 1040)
        Me.Label_TP41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP41.Name = "Label_TP41"
        Me.Label_TP41.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP41.TabIndex = 47
        Me.Label_TP41.Text = "1"
        Me.Label_TP41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP40
        '
        Me.Label_TP40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP40.Location = New System.Drawing.Point(5, 1014)
        Me.Label_TP40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP40.Name = "Label_TP40"
        Me.Label_TP40.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP40.TabIndex = 46
        Me.Label_TP40.Text = "40"
        Me.Label_TP40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP39
        '
        Me.Label_TP39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP39.Location = New System.Drawing.Point(5, 988)
        Me.Label_TP39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP39.Name = "Label_TP39"
        Me.Label_TP39.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP39.TabIndex = 45
        Me.Label_TP39.Text = "1"
        Me.Label_TP39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP1
        '
        Me.Label_TP1.BackColor = System.Drawing.Color.LightCyan
        Me.Label_TP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP1.Location = New System.Drawing.Point(5, 0)
        Me.Label_TP1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP1.Name = "Label_TP1"
        Me.Label_TP1.Size = New System.Drawing.Size(32, 26)
        Me.Label_TP1.TabIndex = 7
        Me.Label_TP1.Text = "1"
        Me.Label_TP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_POINT29
        '
        Me.TextBox_POINT29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT29.Location = New System.Drawing.Point(92, 728)
        Me.TextBox_POINT29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT29.Name = "TextBox_POINT29"
        Me.TextBox_POINT29.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_POINT29.TabIndex = 732
        Me.TextBox_POINT29.Text = "33"
        Me.TextBox_POINT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_PORT5
        '
        Me.TextBox_PORT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PORT5.Location = New System.Drawing.Point(47, 104)
        Me.TextBox_PORT5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_PORT5.Name = "TextBox_PORT5"
        Me.TextBox_PORT5.Size = New System.Drawing.Size(35, 26)
        Me.TextBox_PORT5.TabIndex = 708
        Me.TextBox_PORT5.Text = " "
        Me.TextBox_PORT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_DIST_N4
        '
        Me.TextBox_DIST_N4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N4.Location = New System.Drawing.Point(211, 78)
        Me.TextBox_DIST_N4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N4.Name = "TextBox_DIST_N4"
        Me.TextBox_DIST_N4.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N4.TabIndex = 794
        Me.TextBox_DIST_N4.Text = " "
        Me.TextBox_DIST_N4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Port
        '
        Me.Label_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port.ForeColor = System.Drawing.Color.Blue
        Me.Label_Port.Location = New System.Drawing.Point(35, 25)
        Me.Label_Port.Name = "Label_Port"
        Me.Label_Port.Size = New System.Drawing.Size(42, 22)
        Me.Label_Port.TabIndex = 5
        Me.Label_Port.Text = "Port"
        Me.Label_Port.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Point
        '
        Me.Label_Point.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Point.ForeColor = System.Drawing.Color.Purple
        Me.Label_Point.Location = New System.Drawing.Point(78, 25)
        Me.Label_Point.Name = "Label_Point"
        Me.Label_Point.Size = New System.Drawing.Size(50, 22)
        Me.Label_Point.TabIndex = 764
        Me.Label_Point.Text = "Point"
        Me.Label_Point.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Blue
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(1, 1)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(289, 27)
        Me.Label37.TabIndex = 669
        Me.Label37.Text = "Order of Traverse Points (TP)"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(751, 984)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept.TabIndex = 696
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.BackColor = System.Drawing.Color.White
        Me.Label70.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(507, 211)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(65, 18)
        Me.Label70.TabIndex = 727
        Me.Label70.Text = "Disturb."
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(506, 193)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(81, 18)
        Me.Label71.TabIndex = 726
        Me.Label71.Text = "Upstream"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(525, 79)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(36, 18)
        Me.Label61.TabIndex = 725
        Me.Label61.Text = "Site"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(508, 33)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(95, 18)
        Me.Label59.TabIndex = 723
        Me.Label59.Text = "Disturbance"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(508, 14)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(104, 18)
        Me.Label58.TabIndex = 722
        Me.Label58.Text = "Downstream"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Image = My.Resources.Resources.Disturbance_Cal
        Me.PictureBox5.Location = New System.Drawing.Point(429, 2)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(201, 299)
        Me.PictureBox5.TabIndex = 728
        Me.PictureBox5.TabStop = False
        '
        'PictureBox_Geometry
        '
        Me.PictureBox_Geometry.BackColor = System.Drawing.Color.White
        Me.PictureBox_Geometry.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox_Geometry.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox_Geometry.Image = My.Resources.Resources.M1_Rectangular
        Me.PictureBox_Geometry.Location = New System.Drawing.Point(14, 2)
        Me.PictureBox_Geometry.Name = "PictureBox_Geometry"
        Me.PictureBox_Geometry.Size = New System.Drawing.Size(357, 299)
        Me.PictureBox_Geometry.TabIndex = 700
        Me.PictureBox_Geometry.TabStop = False
        '
        'Label_Title
        '
        Me.Label_Title.BackColor = System.Drawing.Color.Transparent
        Me.Label_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Title.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Title.Location = New System.Drawing.Point(3, 0)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(510, 24)
        Me.Label_Title.TabIndex = 665
        Me.Label_Title.Text = "Method 1"
        Me.Label_Title.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Stack_Type
        '
        Me.Panel_Stack_Type.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Stack_Type.Controls.Add(Me.Panel6)
        Me.Panel_Stack_Type.Controls.Add(Me.RadioButton_Rectangular)
        Me.Panel_Stack_Type.Controls.Add(Me.Label_Auto_Fill_in)
        Me.Panel_Stack_Type.Controls.Add(Me.RadioButton_Circular)
        Me.Panel_Stack_Type.Location = New System.Drawing.Point(3, 33)
        Me.Panel_Stack_Type.Name = "Panel_Stack_Type"
        Me.Panel_Stack_Type.Size = New System.Drawing.Size(896, 24)
        Me.Panel_Stack_Type.TabIndex = 699
        '
        'Panel6
        '
        Me.Panel6.BackgroundImage = My.Resources.Resources.background_textures_038
        Me.Panel6.Controls.Add(Me.Button_Clear)
        Me.Panel6.Location = New System.Drawing.Point(370, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(539, 25)
        Me.Panel6.TabIndex = 808
        '
        'Button_Clear
        '
        Me.Button_Clear.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Clear.Location = New System.Drawing.Point(384, 1)
        Me.Button_Clear.Name = "Button_Clear"
        Me.Button_Clear.Size = New System.Drawing.Size(142, 24)
        Me.Button_Clear.TabIndex = 807
        Me.Button_Clear.Text = "Clear Current Values"
        Me.Button_Clear.UseVisualStyleBackColor = True
        '
        'RadioButton_Rectangular
        '
        Me.RadioButton_Rectangular.AutoSize = True
        Me.RadioButton_Rectangular.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Rectangular.Location = New System.Drawing.Point(195, 3)
        Me.RadioButton_Rectangular.Name = "RadioButton_Rectangular"
        Me.RadioButton_Rectangular.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton_Rectangular.TabIndex = 0
        Me.RadioButton_Rectangular.Text = "Rectangular"
        Me.RadioButton_Rectangular.UseVisualStyleBackColor = True
        '
        'Label_Auto_Fill_in
        '
        Me.Label_Auto_Fill_in.AutoSize = True
        Me.Label_Auto_Fill_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Fill_in.ForeColor = System.Drawing.Color.Black
        Me.Label_Auto_Fill_in.Location = New System.Drawing.Point(15, 2)
        Me.Label_Auto_Fill_in.Name = "Label_Auto_Fill_in"
        Me.Label_Auto_Fill_in.Size = New System.Drawing.Size(98, 20)
        Me.Label_Auto_Fill_in.TabIndex = 2
        Me.Label_Auto_Fill_in.Text = "Stack Type"
        Me.Label_Auto_Fill_in.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton_Circular
        '
        Me.RadioButton_Circular.AutoSize = True
        Me.RadioButton_Circular.Checked = True
        Me.RadioButton_Circular.ForeColor = System.Drawing.Color.Black
        Me.RadioButton_Circular.Location = New System.Drawing.Point(122, 4)
        Me.RadioButton_Circular.Name = "RadioButton_Circular"
        Me.RadioButton_Circular.Size = New System.Drawing.Size(60, 17)
        Me.RadioButton_Circular.TabIndex = 1
        Me.RadioButton_Circular.TabStop = True
        Me.RadioButton_Circular.Text = "Circular"
        Me.RadioButton_Circular.UseVisualStyleBackColor = True
        '
        'Method_1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(947, 551)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(978, 590)
        Me.MinimizeBox = False
        Me.Name = "Method_1"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Manual, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Min_Disturbance.ResumeLayout(False)
        Me.Panel_Min_Disturbance.PerformLayout()
        Me.Panel_TP_Required.ResumeLayout(False)
        Me.Panel_TP_Required.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Test_Para.ResumeLayout(False)
        Me.Panel_Test_Para.PerformLayout()
        Me.Panel_Interval_alert.ResumeLayout(False)
        Me.Panel_Test_Duration.ResumeLayout(False)
        Me.Panel_Test_Duration.PerformLayout()
        Me.Panel_Time_Test.ResumeLayout(False)
        Me.Panel_Time_Test.PerformLayout()
        Me.Panel_Time_Point.ResumeLayout(False)
        Me.Panel_Time_Point.PerformLayout()
        Me.Panel_Override.ResumeLayout(False)
        Me.Panel_Override.PerformLayout()
        Me.Panel_Test_Para2.ResumeLayout(False)
        Me.Panel_Test_Para2.PerformLayout()
        Me.Panel_Disturbances.ResumeLayout(False)
        Me.Panel_Disturbances.PerformLayout()
        CType(Me.PictureBox_Disturbance, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_TP_Points.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Geometry, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Stack_Type.ResumeLayout(False)
        Me.Panel_Stack_Type.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
