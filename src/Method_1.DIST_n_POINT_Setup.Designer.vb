Partial Class Method_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox_DIST_N5
        '
        TextBox_DIST_N5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST_N5.Location = New System.Drawing.Point(211, 104)
        TextBox_DIST_N5.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST_N5.Name = "TextBox_DIST_N5"
        TextBox_DIST_N5.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST_N5.TabIndex = 793
        TextBox_DIST_N5.Text = " "
        TextBox_DIST_N5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N3
        '
        TextBox_DIST_N3.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST_N3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST_N3.Location = New System.Drawing.Point(211, 52)
        TextBox_DIST_N3.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST_N3.Name = "TextBox_DIST_N3"
        TextBox_DIST_N3.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST_N3.TabIndex = 795
        TextBox_DIST_N3.Text = " "
        TextBox_DIST_N3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N2
        '
        TextBox_DIST_N2.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST_N2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST_N2.Location = New System.Drawing.Point(211, 26)
        TextBox_DIST_N2.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST_N2.Name = "TextBox_DIST_N2"
        TextBox_DIST_N2.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST_N2.TabIndex = 787
        TextBox_DIST_N2.Text = " "
        TextBox_DIST_N2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N1
        '
        TextBox_DIST_N1.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST_N1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST_N1.Location = New System.Drawing.Point(211, 0)
        TextBox_DIST_N1.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST_N1.Name = "TextBox_DIST_N1"
        TextBox_DIST_N1.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST_N1.TabIndex = 786
        TextBox_DIST_N1.Text = " "
        TextBox_DIST_N1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TP11
        '
        Label_TP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label_TP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TP11.Location = New System.Drawing.Point(5, 260)
        Label_TP11.Margin = New System.Windows.Forms.Padding(0)
        Label_TP11.Name = "Label_TP11"
        Label_TP11.Size = New System.Drawing.Size(32, 26)
        Label_TP11.TabIndex = 17
        Label_TP11.Text = "11"
        Label_TP11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_DIST49
        '
        TextBox_DIST49.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST49.Location = New System.Drawing.Point(137, 1248)
        TextBox_DIST49.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST49.Name = "TextBox_DIST49"
        TextBox_DIST49.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST49.TabIndex = 765
        TextBox_DIST49.Text = "15.67"
        TextBox_DIST49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST48
        '
        TextBox_DIST48.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST48.Location = New System.Drawing.Point(137, 1222)
        TextBox_DIST48.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST48.Name = "TextBox_DIST48"
        TextBox_DIST48.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST48.TabIndex = 766
        TextBox_DIST48.Text = "15.67"
        TextBox_DIST48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST47
        '
        TextBox_DIST47.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST47.Location = New System.Drawing.Point(137, 1196)
        TextBox_DIST47.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST47.Name = "TextBox_DIST47"
        TextBox_DIST47.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST47.TabIndex = 767
        TextBox_DIST47.Text = "15.67"
        TextBox_DIST47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST46
        '
        TextBox_DIST46.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST46.Location = New System.Drawing.Point(137, 1170)
        TextBox_DIST46.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST46.Name = "TextBox_DIST46"
        TextBox_DIST46.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST46.TabIndex = 768
        TextBox_DIST46.Text = "15.67"
        TextBox_DIST46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST45
        '
        TextBox_DIST45.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST45.Location = New System.Drawing.Point(137, 1144)
        TextBox_DIST45.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST45.Name = "TextBox_DIST45"
        TextBox_DIST45.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST45.TabIndex = 769
        TextBox_DIST45.Text = "15.67"
        TextBox_DIST45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST44
        '
        TextBox_DIST44.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST44.Location = New System.Drawing.Point(137, 1118)
        TextBox_DIST44.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST44.Name = "TextBox_DIST44"
        TextBox_DIST44.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST44.TabIndex = 765
        TextBox_DIST44.Text = "15.67"
        TextBox_DIST44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST43
        '
        TextBox_DIST43.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST43.Location = New System.Drawing.Point(137, 1092)
        TextBox_DIST43.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST43.Name = "TextBox_DIST43"
        TextBox_DIST43.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST43.TabIndex = 766
        TextBox_DIST43.Text = "15.67"
        TextBox_DIST43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST42
        '
        TextBox_DIST42.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST42.Location = New System.Drawing.Point(137, 1066)
        TextBox_DIST42.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST42.Name = "TextBox_DIST42"
        TextBox_DIST42.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST42.TabIndex = 767
        TextBox_DIST42.Text = "15.67"
        TextBox_DIST42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST41
        '
        TextBox_DIST41.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST41.Location = New System.Drawing.Point(137, 1040)
        TextBox_DIST41.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST41.Name = "TextBox_DIST41"
        TextBox_DIST41.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST41.TabIndex = 768
        TextBox_DIST41.Text = "15.67"
        TextBox_DIST41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST40
        '
        TextBox_DIST40.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST40.Location = New System.Drawing.Point(137, 1014)
        TextBox_DIST40.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST40.Name = "TextBox_DIST40"
        TextBox_DIST40.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST40.TabIndex = 769
        TextBox_DIST40.Text = "15.67"
        TextBox_DIST40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST39
        '
        TextBox_DIST39.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST39.Location = New System.Drawing.Point(137, 988)
        TextBox_DIST39.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST39.Name = "TextBox_DIST39"
        TextBox_DIST39.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST39.TabIndex = 770
        TextBox_DIST39.Text = "15.67"
        TextBox_DIST39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST38
        '
        TextBox_DIST38.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST38.Location = New System.Drawing.Point(137, 962)
        TextBox_DIST38.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST38.Name = "TextBox_DIST38"
        TextBox_DIST38.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST38.TabIndex = 771
        TextBox_DIST38.Text = "15.67"
        TextBox_DIST38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST37
        '
        TextBox_DIST37.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST37.Location = New System.Drawing.Point(137, 936)
        TextBox_DIST37.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST37.Name = "TextBox_DIST37"
        TextBox_DIST37.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST37.TabIndex = 772
        TextBox_DIST37.Text = "15.67"
        TextBox_DIST37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST36
        '
        TextBox_DIST36.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST36.Location = New System.Drawing.Point(137, 910)
        TextBox_DIST36.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST36.Name = "TextBox_DIST36"
        TextBox_DIST36.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST36.TabIndex = 773
        TextBox_DIST36.Text = "15.67"
        TextBox_DIST36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST35
        '
        TextBox_DIST35.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST35.Location = New System.Drawing.Point(137, 884)
        TextBox_DIST35.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST35.Name = "TextBox_DIST35"
        TextBox_DIST35.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST35.TabIndex = 774
        TextBox_DIST35.Text = "15.67"
        TextBox_DIST35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST34
        '
        TextBox_DIST34.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST34.Location = New System.Drawing.Point(137, 858)
        TextBox_DIST34.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST34.Name = "TextBox_DIST34"
        TextBox_DIST34.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST34.TabIndex = 765
        TextBox_DIST34.Text = "15.67"
        TextBox_DIST34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST33
        '
        TextBox_DIST33.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST33.Location = New System.Drawing.Point(137, 832)
        TextBox_DIST33.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST33.Name = "TextBox_DIST33"
        TextBox_DIST33.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST33.TabIndex = 766
        TextBox_DIST33.Text = "15.67"
        TextBox_DIST33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST32
        '
        TextBox_DIST32.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST32.Location = New System.Drawing.Point(137, 806)
        TextBox_DIST32.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST32.Name = "TextBox_DIST32"
        TextBox_DIST32.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST32.TabIndex = 767
        TextBox_DIST32.Text = "15.67"
        TextBox_DIST32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST31
        '
        TextBox_DIST31.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST31.Location = New System.Drawing.Point(137, 780)
        TextBox_DIST31.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST31.Name = "TextBox_DIST31"
        TextBox_DIST31.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST31.TabIndex = 768
        TextBox_DIST31.Text = "15.67"
        TextBox_DIST31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST30
        '
        TextBox_DIST30.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST30.Location = New System.Drawing.Point(137, 754)
        TextBox_DIST30.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST30.Name = "TextBox_DIST30"
        TextBox_DIST30.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST30.TabIndex = 769
        TextBox_DIST30.Text = "15.67"
        TextBox_DIST30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST29
        '
        TextBox_DIST29.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST29.Location = New System.Drawing.Point(137, 728)
        TextBox_DIST29.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST29.Name = "TextBox_DIST29"
        TextBox_DIST29.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST29.TabIndex = 770
        TextBox_DIST29.Text = "15.67"
        TextBox_DIST29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST28
        '
        TextBox_DIST28.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST28.Location = New System.Drawing.Point(137, 702)
        TextBox_DIST28.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST28.Name = "TextBox_DIST28"
        TextBox_DIST28.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST28.TabIndex = 771
        TextBox_DIST28.Text = "15.67"
        TextBox_DIST28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST27
        '
        TextBox_DIST27.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST27.Location = New System.Drawing.Point(137, 676)
        TextBox_DIST27.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST27.Name = "TextBox_DIST27"
        TextBox_DIST27.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST27.TabIndex = 772
        TextBox_DIST27.Text = "15.67"
        TextBox_DIST27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST26
        '
        TextBox_DIST26.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST26.Location = New System.Drawing.Point(137, 650)
        TextBox_DIST26.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST26.Name = "TextBox_DIST26"
        TextBox_DIST26.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST26.TabIndex = 773
        TextBox_DIST26.Text = "15.67"
        TextBox_DIST26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST25
        '
        TextBox_DIST25.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST25.Location = New System.Drawing.Point(137, 624)
        TextBox_DIST25.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST25.Name = "TextBox_DIST25"
        TextBox_DIST25.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST25.TabIndex = 774
        TextBox_DIST25.Text = "15.67"
        TextBox_DIST25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST24
        '
        TextBox_DIST24.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST24.Location = New System.Drawing.Point(137, 598)
        TextBox_DIST24.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST24.Name = "TextBox_DIST24"
        TextBox_DIST24.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST24.TabIndex = 765
        TextBox_DIST24.Text = "15.67"
        TextBox_DIST24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST23
        '
        TextBox_DIST23.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST23.Location = New System.Drawing.Point(137, 572)
        TextBox_DIST23.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST23.Name = "TextBox_DIST23"
        TextBox_DIST23.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST23.TabIndex = 766
        TextBox_DIST23.Text = "15.67"
        TextBox_DIST23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST22
        '
        TextBox_DIST22.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST22.Location = New System.Drawing.Point(137, 546)
        TextBox_DIST22.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST22.Name = "TextBox_DIST22"
        TextBox_DIST22.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST22.TabIndex = 767
        TextBox_DIST22.Text = "15.67"
        TextBox_DIST22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST21
        '
        TextBox_DIST21.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST21.Location = New System.Drawing.Point(137, 520)
        TextBox_DIST21.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST21.Name = "TextBox_DIST21"
        TextBox_DIST21.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST21.TabIndex = 768
        TextBox_DIST21.Text = "15.67"
        TextBox_DIST21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST20
        '
        TextBox_DIST20.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST20.Location = New System.Drawing.Point(137, 494)
        TextBox_DIST20.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST20.Name = "TextBox_DIST20"
        TextBox_DIST20.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST20.TabIndex = 769
        TextBox_DIST20.Text = "15.67"
        TextBox_DIST20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST19
        '
        TextBox_DIST19.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST19.Location = New System.Drawing.Point(137, 468)
        TextBox_DIST19.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST19.Name = "TextBox_DIST19"
        TextBox_DIST19.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST19.TabIndex = 770
        TextBox_DIST19.Text = "15.67"
        TextBox_DIST19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST18
        '
        TextBox_DIST18.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST18.Location = New System.Drawing.Point(137, 442)
        TextBox_DIST18.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST18.Name = "TextBox_DIST18"
        TextBox_DIST18.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST18.TabIndex = 771
        TextBox_DIST18.Text = "15.67"
        TextBox_DIST18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST17
        '
        TextBox_DIST17.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST17.Location = New System.Drawing.Point(137, 416)
        TextBox_DIST17.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST17.Name = "TextBox_DIST17"
        TextBox_DIST17.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST17.TabIndex = 772
        TextBox_DIST17.Text = "15.67"
        TextBox_DIST17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST16
        '
        TextBox_DIST16.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST16.Location = New System.Drawing.Point(137, 390)
        TextBox_DIST16.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST16.Name = "TextBox_DIST16"
        TextBox_DIST16.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST16.TabIndex = 773
        TextBox_DIST16.Text = "15.67"
        TextBox_DIST16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST15
        '
        TextBox_DIST15.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST15.Location = New System.Drawing.Point(137, 364)
        TextBox_DIST15.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST15.Name = "TextBox_DIST15"
        TextBox_DIST15.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST15.TabIndex = 774
        TextBox_DIST15.Text = "15.67"
        TextBox_DIST15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST14
        '
        TextBox_DIST14.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST14.Location = New System.Drawing.Point(137, 338)
        TextBox_DIST14.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST14.Name = "TextBox_DIST14"
        TextBox_DIST14.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST14.TabIndex = 775
        TextBox_DIST14.Text = "15.67"
        TextBox_DIST14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST13
        '
        TextBox_DIST13.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST13.Location = New System.Drawing.Point(137, 312)
        TextBox_DIST13.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST13.Name = "TextBox_DIST13"
        TextBox_DIST13.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST13.TabIndex = 776
        TextBox_DIST13.Text = " "
        TextBox_DIST13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST12
        '
        TextBox_DIST12.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST12.Location = New System.Drawing.Point(137, 286)
        TextBox_DIST12.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST12.Name = "TextBox_DIST12"
        TextBox_DIST12.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST12.TabIndex = 777
        TextBox_DIST12.Text = " "
        TextBox_DIST12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST11
        '
        TextBox_DIST11.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST11.Location = New System.Drawing.Point(137, 260)
        TextBox_DIST11.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST11.Name = "TextBox_DIST11"
        TextBox_DIST11.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST11.TabIndex = 765
        TextBox_DIST11.Text = " "
        TextBox_DIST11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST10
        '
        TextBox_DIST10.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST10.Location = New System.Drawing.Point(137, 234)
        TextBox_DIST10.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST10.Name = "TextBox_DIST10"
        TextBox_DIST10.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST10.TabIndex = 766
        TextBox_DIST10.Text = " "
        TextBox_DIST10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST9
        '
        TextBox_DIST9.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST9.Location = New System.Drawing.Point(137, 208)
        TextBox_DIST9.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST9.Name = "TextBox_DIST9"
        TextBox_DIST9.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST9.TabIndex = 767
        TextBox_DIST9.Text = " "
        TextBox_DIST9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST8
        '
        TextBox_DIST8.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST8.Location = New System.Drawing.Point(137, 182)
        TextBox_DIST8.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST8.Name = "TextBox_DIST8"
        TextBox_DIST8.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST8.TabIndex = 768
        TextBox_DIST8.Text = " "
        TextBox_DIST8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST7
        '
        TextBox_DIST7.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST7.Location = New System.Drawing.Point(137, 156)
        TextBox_DIST7.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST7.Name = "TextBox_DIST7"
        TextBox_DIST7.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST7.TabIndex = 769
        TextBox_DIST7.Text = " "
        TextBox_DIST7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST6
        '
        TextBox_DIST6.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST6.Location = New System.Drawing.Point(137, 130)
        TextBox_DIST6.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST6.Name = "TextBox_DIST6"
        TextBox_DIST6.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST6.TabIndex = 770
        TextBox_DIST6.Text = " "
        TextBox_DIST6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST5
        '
        TextBox_DIST5.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST5.Location = New System.Drawing.Point(137, 104)
        TextBox_DIST5.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST5.Name = "TextBox_DIST5"
        TextBox_DIST5.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST5.TabIndex = 771
        TextBox_DIST5.Text = " "
        TextBox_DIST5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST4
        '
        TextBox_DIST4.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST4.Location = New System.Drawing.Point(137, 78)
        TextBox_DIST4.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST4.Name = "TextBox_DIST4"
        TextBox_DIST4.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST4.TabIndex = 772
        TextBox_DIST4.Text = " "
        TextBox_DIST4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST3
        '
        TextBox_DIST3.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST3.Location = New System.Drawing.Point(137, 52)
        TextBox_DIST3.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST3.Name = "TextBox_DIST3"
        TextBox_DIST3.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST3.TabIndex = 773
        TextBox_DIST3.Text = " "
        TextBox_DIST3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST2
        '
        TextBox_DIST2.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST2.Location = New System.Drawing.Point(137, 26)
        TextBox_DIST2.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST2.Name = "TextBox_DIST2"
        TextBox_DIST2.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST2.TabIndex = 774
        TextBox_DIST2.Text = " "
        TextBox_DIST2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST1
        '
        TextBox_DIST1.BackColor = System.Drawing.SystemColors.Window
        TextBox_DIST1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DIST1.Location = New System.Drawing.Point(137, 0)
        TextBox_DIST1.Margin = New System.Windows.Forms.Padding(0)
        TextBox_DIST1.Name = "TextBox_DIST1"
        TextBox_DIST1.Size = New System.Drawing.Size(64, 26)
        TextBox_DIST1.TabIndex = 764
        TextBox_DIST1.Text = " "
        TextBox_DIST1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT42
        '
        TextBox_POINT42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT42.Location = New System.Drawing.Point(92, 1066)
        TextBox_POINT42.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT42.Name = "TextBox_POINT42"
        TextBox_POINT42.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT42.TabIndex = 726
        TextBox_POINT42.Text = "33"
        TextBox_POINT42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT49
        '
        TextBox_POINT49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT49.Location = New System.Drawing.Point(92, 1248)
        TextBox_POINT49.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT49.Name = "TextBox_POINT49"
        TextBox_POINT49.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT49.TabIndex = 721
        TextBox_POINT49.Text = "33"
        TextBox_POINT49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT41
        '
        TextBox_POINT41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT41.Location = New System.Drawing.Point(92, 1040)
        TextBox_POINT41.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT41.Name = "TextBox_POINT41"
        TextBox_POINT41.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT41.TabIndex = 727
        TextBox_POINT41.Text = "33"
        TextBox_POINT41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT48
        '
        TextBox_POINT48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT48.Location = New System.Drawing.Point(92, 1222)
        TextBox_POINT48.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT48.Name = "TextBox_POINT48"
        TextBox_POINT48.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT48.TabIndex = 720
        TextBox_POINT48.Text = "33"
        TextBox_POINT48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT40
        '
        TextBox_POINT40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT40.Location = New System.Drawing.Point(92, 1014)
        TextBox_POINT40.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT40.Name = "TextBox_POINT40"
        TextBox_POINT40.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT40.TabIndex = 728
        TextBox_POINT40.Text = "33"
        TextBox_POINT40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT47
        '
        TextBox_POINT47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT47.Location = New System.Drawing.Point(92, 1196)
        TextBox_POINT47.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT47.Name = "TextBox_POINT47"
        TextBox_POINT47.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT47.TabIndex = 719
        TextBox_POINT47.Text = "33"
        TextBox_POINT47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT39
        '
        TextBox_POINT39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT39.Location = New System.Drawing.Point(92, 988)
        TextBox_POINT39.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT39.Name = "TextBox_POINT39"
        TextBox_POINT39.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT39.TabIndex = 730
        TextBox_POINT39.Text = "33"
        TextBox_POINT39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT46
        '
        TextBox_POINT46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT46.Location = New System.Drawing.Point(92, 1170)
        TextBox_POINT46.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT46.Name = "TextBox_POINT46"
        TextBox_POINT46.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT46.TabIndex = 718
        TextBox_POINT46.Text = "33"
        TextBox_POINT46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT38
        '
        TextBox_POINT38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT38.Location = New System.Drawing.Point(92, 962)
        TextBox_POINT38.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT38.Name = "TextBox_POINT38"
        TextBox_POINT38.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT38.TabIndex = 739
        TextBox_POINT38.Text = "33"
        TextBox_POINT38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT45
        '
        TextBox_POINT45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT45.Location = New System.Drawing.Point(92, 1144)
        TextBox_POINT45.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT45.Name = "TextBox_POINT45"
        TextBox_POINT45.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT45.TabIndex = 717
        TextBox_POINT45.Text = "33"
        TextBox_POINT45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT30
        '
        TextBox_POINT30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT30.Location = New System.Drawing.Point(92, 754)
        TextBox_POINT30.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT30.Name = "TextBox_POINT30"
        TextBox_POINT30.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT30.TabIndex = 740
        TextBox_POINT30.Text = "33"
        TextBox_POINT30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT44
        '
        TextBox_POINT44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT44.Location = New System.Drawing.Point(92, 1118)
        TextBox_POINT44.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT44.Name = "TextBox_POINT44"
        TextBox_POINT44.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT44.TabIndex = 716
        TextBox_POINT44.Text = "33"
        TextBox_POINT44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT37
        '
        TextBox_POINT37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT37.Location = New System.Drawing.Point(92, 936)
        TextBox_POINT37.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT37.Name = "TextBox_POINT37"
        TextBox_POINT37.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT37.TabIndex = 738
        TextBox_POINT37.Text = "33"
        TextBox_POINT37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT43
        '
        TextBox_POINT43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT43.Location = New System.Drawing.Point(92, 1092)
        TextBox_POINT43.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT43.Name = "TextBox_POINT43"
        TextBox_POINT43.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT43.TabIndex = 715
        TextBox_POINT43.Text = "33"
        TextBox_POINT43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT28
        '
        TextBox_POINT28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT28.Location = New System.Drawing.Point(92, 702)
        TextBox_POINT28.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT28.Name = "TextBox_POINT28"
        TextBox_POINT28.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT28.TabIndex = 742
        TextBox_POINT28.Text = "33"
        TextBox_POINT28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT35
        '
        TextBox_POINT35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT35.Location = New System.Drawing.Point(92, 884)
        TextBox_POINT35.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT35.Name = "TextBox_POINT35"
        TextBox_POINT35.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT35.TabIndex = 735
        TextBox_POINT35.Text = "33"
        TextBox_POINT35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT34
        '
        TextBox_POINT34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_POINT34.Location = New System.Drawing.Point(92, 858)
        TextBox_POINT34.Margin = New System.Windows.Forms.Padding(0)
        TextBox_POINT34.Name = "TextBox_POINT34"
        TextBox_POINT34.Size = New System.Drawing.Size(35, 26)
        TextBox_POINT34.TabIndex = 736
        TextBox_POINT34.Text = "33"
        TextBox_POINT34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_POINT33
        '
        TextBox_POINT33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
