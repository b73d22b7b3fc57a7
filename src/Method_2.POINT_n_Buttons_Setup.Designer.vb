Partial Class Method_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'TextBox_TEMP19
        '
        Me.TextBox_TEMP19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP19.Name = "TextBox_TEMP19"
        Me.TextBox_TEMP19.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP19.TabIndex = 859
        Me.TextBox_TEMP19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.SystemColors.Control
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button29.ForeColor = System.Drawing.Color.Blue
        Me.Button29.Location = New System.Drawing.Point(51, 728)
        Me.Button29.Margin = New System.Windows.Forms.Padding(0)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(40, 26)
        Me.Button29.TabIndex = 698
        Me.Button29.Text = ">>"
        Me.Button29.UseVisualStyleBackColor = False
        '
        'TextBox_POINT36
        '
        Me.TextBox_POINT36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT36.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT36.Location = New System.Drawing.Point(96, 910)
        Me.TextBox_POINT36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT36.Name = "TextBox_POINT36"
        Me.TextBox_POINT36.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT36.TabIndex = 725
        Me.TextBox_POINT36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP17
        '
        Me.TextBox_TEMP17.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP17.Location = New System.Drawing.Point(157, 416)
        Me.TextBox_TEMP17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP17.Name = "TextBox_TEMP17"
        Me.TextBox_TEMP17.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP17.TabIndex = 857
        Me.TextBox_TEMP17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.SystemColors.Control
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.Blue
        Me.Button28.Location = New System.Drawing.Point(51, 702)
        Me.Button28.Margin = New System.Windows.Forms.Padding(0)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(40, 26)
        Me.Button28.TabIndex = 697
        Me.Button28.Text = ">>"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'TextBox_POINT27
        '
        Me.TextBox_POINT27.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT27.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT27.Location = New System.Drawing.Point(96, 676)
        Me.TextBox_POINT27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT27.Name = "TextBox_POINT27"
        Me.TextBox_POINT27.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT27.TabIndex = 741
        Me.TextBox_POINT27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP15
        '
        Me.TextBox_TEMP15.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP15.Location = New System.Drawing.Point(157, 364)
        Me.TextBox_TEMP15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP15.Name = "TextBox_TEMP15"
        Me.TextBox_TEMP15.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP15.TabIndex = 855
        Me.TextBox_TEMP15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.SystemColors.Control
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.Blue
        Me.Button27.Location = New System.Drawing.Point(51, 676)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(40, 26)
        Me.Button27.TabIndex = 696
        Me.Button27.Text = ">>"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'TextBox_POINT13
        '
        Me.TextBox_POINT13.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT13.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT13.Location = New System.Drawing.Point(96, 312)
        Me.TextBox_POINT13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT13.Name = "TextBox_POINT13"
        Me.TextBox_POINT13.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT13.TabIndex = 753
        Me.TextBox_POINT13.Text = " "
        Me.TextBox_POINT13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP13
        '
        Me.TextBox_TEMP13.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP13.Location = New System.Drawing.Point(157, 312)
        Me.TextBox_TEMP13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP13.Name = "TextBox_TEMP13"
        Me.TextBox_TEMP13.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP13.TabIndex = 853
        Me.TextBox_TEMP13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.SystemColors.Control
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button26.ForeColor = System.Drawing.Color.Blue
        Me.Button26.Location = New System.Drawing.Point(51, 650)
        Me.Button26.Margin = New System.Windows.Forms.Padding(0)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(40, 26)
        Me.Button26.TabIndex = 695
        Me.Button26.Text = ">>"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'TextBox_POINT32
        '
        Me.TextBox_POINT32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT32.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT32.Location = New System.Drawing.Point(96, 806)
        Me.TextBox_POINT32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT32.Name = "TextBox_POINT32"
        Me.TextBox_POINT32.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT32.TabIndex = 731
        Me.TextBox_POINT32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TEMP11
        '
        Me.TextBox_TEMP11.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP11.Location = New System.Drawing.Point(157, 260)
        Me.TextBox_TEMP11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP11.Name = "TextBox_TEMP11"
        Me.TextBox_TEMP11.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP11.TabIndex = 851
        Me.TextBox_TEMP11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT25
        '
        Me.TextBox_POINT25.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT25.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT25.Location = New System.Drawing.Point(96, 624)
        Me.TextBox_POINT25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT25.Name = "TextBox_POINT25"
        Me.TextBox_POINT25.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT25.TabIndex = 751
        Me.TextBox_POINT25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.SystemColors.Control
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Blue
        Me.Button24.Location = New System.Drawing.Point(51, 598)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(40, 26)
        Me.Button24.TabIndex = 693
        Me.Button24.Text = ">>"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP9
        '
        Me.TextBox_TEMP9.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP9.Location = New System.Drawing.Point(157, 208)
        Me.TextBox_TEMP9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP9.Name = "TextBox_TEMP9"
        Me.TextBox_TEMP9.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP9.TabIndex = 849
        Me.TextBox_TEMP9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT11
        '
        Me.TextBox_POINT11.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT11.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT11.Location = New System.Drawing.Point(96, 260)
        Me.TextBox_POINT11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT11.Name = "TextBox_POINT11"
        Me.TextBox_POINT11.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT11.TabIndex = 763
        Me.TextBox_POINT11.Text = " "
        Me.TextBox_POINT11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.SystemColors.Control
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Blue
        Me.Button23.Location = New System.Drawing.Point(51, 572)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(40, 26)
        Me.Button23.TabIndex = 692
        Me.Button23.Text = ">>"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP7
        '
        Me.TextBox_TEMP7.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP7.Location = New System.Drawing.Point(157, 156)
        Me.TextBox_TEMP7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP7.Name = "TextBox_TEMP7"
        Me.TextBox_TEMP7.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP7.TabIndex = 847
        Me.TextBox_TEMP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT31
        '
        Me.TextBox_POINT31.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT31.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT31.Location = New System.Drawing.Point(96, 780)
        Me.TextBox_POINT31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT31.Name = "TextBox_POINT31"
        Me.TextBox_POINT31.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT31.TabIndex = 729
        Me.TextBox_POINT31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.SystemColors.Control
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Blue
        Me.Button22.Location = New System.Drawing.Point(51, 546)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(40, 26)
        Me.Button22.TabIndex = 691
        Me.Button22.Text = ">>"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP5
        '
        Me.TextBox_TEMP5.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP5.Location = New System.Drawing.Point(157, 104)
        Me.TextBox_TEMP5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP5.Name = "TextBox_TEMP5"
        Me.TextBox_TEMP5.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP5.TabIndex = 845
        Me.TextBox_TEMP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT24
        '
        Me.TextBox_POINT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT24.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT24.Location = New System.Drawing.Point(96, 598)
        Me.TextBox_POINT24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT24.Name = "TextBox_POINT24"
        Me.TextBox_POINT24.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT24.TabIndex = 750
        Me.TextBox_POINT24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.SystemColors.Control
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Blue
        Me.Button21.Location = New System.Drawing.Point(51, 520)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(40, 26)
        Me.Button21.TabIndex = 690
        Me.Button21.Text = ">>"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'TextBox_TEMP3
        '
        Me.TextBox_TEMP3.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP3.Location = New System.Drawing.Point(157, 52)
        Me.TextBox_TEMP3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP3.Name = "TextBox_TEMP3"
        Me.TextBox_TEMP3.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP3.TabIndex = 843
        Me.TextBox_TEMP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT23
        '
        Me.TextBox_POINT23.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT23.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT23.Location = New System.Drawing.Point(96, 572)
        Me.TextBox_POINT23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT23.Name = "TextBox_POINT23"
        Me.TextBox_POINT23.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT23.TabIndex = 749
        Me.TextBox_POINT23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.SystemColors.Control
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Blue
        Me.Button20.Location = New System.Drawing.Point(51, 494)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(40, 26)
        Me.Button20.TabIndex = 689
        Me.Button20.Text = ">>"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'TextBox_POINT10
        '
        Me.TextBox_POINT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT10.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT10.Location = New System.Drawing.Point(96, 234)
        Me.TextBox_POINT10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT10.Name = "TextBox_POINT10"
        Me.TextBox_POINT10.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT10.TabIndex = 762
        Me.TextBox_POINT10.Text = " "
        Me.TextBox_POINT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.SystemColors.Control
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Blue
        Me.Button19.Location = New System.Drawing.Point(51, 468)
        Me.Button19.Margin = New System.Windows.Forms.Padding(0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(40, 26)
        Me.Button19.TabIndex = 688
        Me.Button19.Text = ">>"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'TextBox_POINT22
        '
        Me.TextBox_POINT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT22.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT22.Location = New System.Drawing.Point(96, 546)
        Me.TextBox_POINT22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT22.Name = "TextBox_POINT22"
        Me.TextBox_POINT22.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT22.TabIndex = 748
        Me.TextBox_POINT22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.SystemColors.Control
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Blue
        Me.Button18.Location = New System.Drawing.Point(51, 442)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(40, 26)
        Me.Button18.TabIndex = 687
        Me.Button18.Text = ">>"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'TextBox_POINT21
        '
        Me.TextBox_POINT21.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT21.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT21.Location = New System.Drawing.Point(96, 520)
        Me.TextBox_POINT21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT21.Name = "TextBox_POINT21"
        Me.TextBox_POINT21.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT21.TabIndex = 747
        Me.TextBox_POINT21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.SystemColors.Control
        Me.Button17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Blue
        Me.Button17.Location = New System.Drawing.Point(51, 416)
        Me.Button17.Margin = New System.Windows.Forms.Padding(0)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(40, 26)
        Me.Button17.TabIndex = 686
        Me.Button17.Text = ">>"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'TextBox_POINT9
        '
        Me.TextBox_POINT9.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT9.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT9.Location = New System.Drawing.Point(96, 208)
        Me.TextBox_POINT9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT9.Name = "TextBox_POINT9"
        Me.TextBox_POINT9.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT9.TabIndex = 761
        Me.TextBox_POINT9.Text = " "
        Me.TextBox_POINT9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.Control
        Me.Button16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Blue
        Me.Button16.Location = New System.Drawing.Point(51, 390)
        Me.Button16.Margin = New System.Windows.Forms.Padding(0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(40, 26)
        Me.Button16.TabIndex = 685
        Me.Button16.Text = ">>"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'TextBox_POINT20
        '
        Me.TextBox_POINT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT20.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT20.Location = New System.Drawing.Point(96, 494)
        Me.TextBox_POINT20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT20.Name = "TextBox_POINT20"
        Me.TextBox_POINT20.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT20.TabIndex = 746
        Me.TextBox_POINT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.SystemColors.Control
        Me.Button15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Blue
        Me.Button15.Location = New System.Drawing.Point(51, 364)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(40, 26)
        Me.Button15.TabIndex = 684
        Me.Button15.Text = ">>"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label_TP2
        '
        Me.Label_TP2.BackColor = System.Drawing.Color.White
        Me.Label_TP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP2.Location = New System.Drawing.Point(0, 26)
        Me.Label_TP2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP2.Name = "Label_TP2"
        Me.Label_TP2.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP2.TabIndex = 8
        Me.Label_TP2.Text = "2"
        Me.Label_TP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.SystemColors.Control
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Blue
        Me.Button14.Location = New System.Drawing.Point(51, 338)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(40, 26)
        Me.Button14.TabIndex = 683
        Me.Button14.Text = ">>"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'TextBox_POINT17
        '
        Me.TextBox_POINT17.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT17.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT17.Location = New System.Drawing.Point(96, 416)
        Me.TextBox_POINT17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT17.Name = "TextBox_POINT17"
        Me.TextBox_POINT17.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT17.TabIndex = 745
        Me.TextBox_POINT17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.SystemColors.Control
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Blue
        Me.Button13.Location = New System.Drawing.Point(51, 312)
        Me.Button13.Margin = New System.Windows.Forms.Padding(0)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(40, 26)
        Me.Button13.TabIndex = 682
        Me.Button13.Text = ">>"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'TextBox_POINT8
        '
        Me.TextBox_POINT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT8.Location = New System.Drawing.Point(96, 182)
        Me.TextBox_POINT8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT8.Name = "TextBox_POINT8"
        Me.TextBox_POINT8.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT8.TabIndex = 760
        Me.TextBox_POINT8.Text = " "
        Me.TextBox_POINT8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.SystemColors.Control
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Blue
        Me.Button12.Location = New System.Drawing.Point(51, 286)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 26)
        Me.Button12.TabIndex = 681
        Me.Button12.Text = ">>"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'TextBox_POINT14
        '
        Me.TextBox_POINT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT14.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT14.Location = New System.Drawing.Point(96, 338)
        Me.TextBox_POINT14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT14.Name = "TextBox_POINT14"
        Me.TextBox_POINT14.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT14.TabIndex = 743
        Me.TextBox_POINT14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.SystemColors.Control
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.Blue
        Me.Button11.Location = New System.Drawing.Point(51, 260)
        Me.Button11.Margin = New System.Windows.Forms.Padding(0)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 26)
        Me.Button11.TabIndex = 680
        Me.Button11.Text = ">>"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label_TP3
        '
        Me.Label_TP3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP3.Location = New System.Drawing.Point(0, 52)
        Me.Label_TP3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP3.Name = "Label_TP3"
        Me.Label_TP3.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP3.TabIndex = 9
        Me.Label_TP3.Text = "3"
        Me.Label_TP3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.SystemColors.Control
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Blue
        Me.Button10.Location = New System.Drawing.Point(51, 234)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 26)
        Me.Button10.TabIndex = 679
        Me.Button10.Text = ">>"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'TextBox_POINT7
        '
        Me.TextBox_POINT7.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT7.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT7.Location = New System.Drawing.Point(96, 156)
        Me.TextBox_POINT7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT7.Name = "TextBox_POINT7"
        Me.TextBox_POINT7.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT7.TabIndex = 759
        Me.TextBox_POINT7.Text = " "
        Me.TextBox_POINT7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT12
        '
        Me.TextBox_POINT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT12.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT12.Location = New System.Drawing.Point(96, 286)
        Me.TextBox_POINT12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT12.Name = "TextBox_POINT12"
        Me.TextBox_POINT12.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT12.TabIndex = 744
        Me.TextBox_POINT12.Text = " "
        Me.TextBox_POINT12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TP4
        '
        Me.Label_TP4.BackColor = System.Drawing.Color.White
        Me.Label_TP4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP4.Location = New System.Drawing.Point(0, 78)
        Me.Label_TP4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP4.Name = "Label_TP4"
        Me.Label_TP4.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP4.TabIndex = 10
        Me.Label_TP4.Text = "4"
        Me.Label_TP4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.SystemColors.Control
        Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Blue
        Me.Button9.Location = New System.Drawing.Point(51, 208)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 26)
        Me.Button9.TabIndex = 678
        Me.Button9.Text = ">>"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TextBox_POINT6
        '
        Me.TextBox_POINT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT6.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT6.Location = New System.Drawing.Point(96, 130)
        Me.TextBox_POINT6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT6.Name = "TextBox_POINT6"
        Me.TextBox_POINT6.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT6.TabIndex = 758
        Me.TextBox_POINT6.Text = " "
        Me.TextBox_POINT6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT18
        '
        Me.TextBox_POINT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT18.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT18.Location = New System.Drawing.Point(96, 442)
        Me.TextBox_POINT18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT18.Name = "TextBox_POINT18"
        Me.TextBox_POINT18.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT18.TabIndex = 734
        Me.TextBox_POINT18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.SystemColors.Control
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(51, 182)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 26)
        Me.Button8.TabIndex = 677
        Me.Button8.Text = ">>"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.SystemColors.Control
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Blue
        Me.Button7.Location = New System.Drawing.Point(51, 156)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 26)
        Me.Button7.TabIndex = 676
        Me.Button7.Text = ">>"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Control
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(51, 52)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 26)
        Me.Button3.TabIndex = 672
        Me.Button3.Text = ">>"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.SystemColors.Control
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Blue
        Me.Button6.Location = New System.Drawing.Point(51, 130)
        Me.Button6.Margin = New System.Windows.Forms.Padding(0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 26)
        Me.Button6.TabIndex = 675
        Me.Button6.Text = ">>"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.SystemColors.Control
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(51, 104)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 26)
        Me.Button5.TabIndex = 674
        Me.Button5.Text = ">>"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.SystemColors.Control
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(51, 78)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 26)
        Me.Button4.TabIndex = 673
        Me.Button4.Text = ">>"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label_TP5
        '
        Me.Label_TP5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP5.Location = New System.Drawing.Point(0, 104)
        Me.Label_TP5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP5.Name = "Label_TP5"
        Me.Label_TP5.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP5.TabIndex = 11
        Me.Label_TP5.Text = "5"
        Me.Label_TP5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_POINT5
        '
        Me.TextBox_POINT5.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT5.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT5.Location = New System.Drawing.Point(96, 104)
        Me.TextBox_POINT5.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT5.Name = "TextBox_POINT5"
        Me.TextBox_POINT5.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT5.TabIndex = 757
        Me.TextBox_POINT5.Text = " "
        Me.TextBox_POINT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT15
        '
        Me.TextBox_POINT15.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT15.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT15.Location = New System.Drawing.Point(96, 364)
        Me.TextBox_POINT15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT15.Name = "TextBox_POINT15"
        Me.TextBox_POINT15.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT15.TabIndex = 733
        Me.TextBox_POINT15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT4
        '
        Me.TextBox_POINT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT4.Location = New System.Drawing.Point(96, 78)
        Me.TextBox_POINT4.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT4.Name = "TextBox_POINT4"
        Me.TextBox_POINT4.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT4.TabIndex = 756
        Me.TextBox_POINT4.Text = " "
        Me.TextBox_POINT4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT3
        '
        Me.TextBox_POINT3.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT3.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT3.Location = New System.Drawing.Point(96, 52)
        Me.TextBox_POINT3.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT3.Name = "TextBox_POINT3"
        Me.TextBox_POINT3.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT3.TabIndex = 755
        Me.TextBox_POINT3.Text = " "
        Me.TextBox_POINT3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT19
        '
        Me.TextBox_POINT19.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT19.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT19.Location = New System.Drawing.Point(96, 468)
        Me.TextBox_POINT19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT19.Name = "TextBox_POINT19"
        Me.TextBox_POINT19.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT19.TabIndex = 724
        Me.TextBox_POINT19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT2
        '
        Me.TextBox_POINT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT2.Location = New System.Drawing.Point(96, 26)
        Me.TextBox_POINT2.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT2.Name = "TextBox_POINT2"
        Me.TextBox_POINT2.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT2.TabIndex = 754
        Me.TextBox_POINT2.Text = " "
        Me.TextBox_POINT2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT16
        '
        Me.TextBox_POINT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT16.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT16.Location = New System.Drawing.Point(96, 390)
        Me.TextBox_POINT16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT16.Name = "TextBox_POINT16"
        Me.TextBox_POINT16.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT16.TabIndex = 723
        Me.TextBox_POINT16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TP6
        '
        Me.Label_TP6.BackColor = System.Drawing.Color.White
        Me.Label_TP6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP6.Location = New System.Drawing.Point(0, 130)
        Me.Label_TP6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP6.Name = "Label_TP6"
        Me.Label_TP6.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP6.TabIndex = 12
        Me.Label_TP6.Text = "6"
        Me.Label_TP6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP8
        '
        Me.Label_TP8.BackColor = System.Drawing.Color.White
        Me.Label_TP8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP8.Location = New System.Drawing.Point(0, 182)
        Me.Label_TP8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP8.Name = "Label_TP8"
        Me.Label_TP8.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP8.TabIndex = 14
        Me.Label_TP8.Text = "8"
        Me.Label_TP8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP7
        '
        Me.Label_TP7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP7.Location = New System.Drawing.Point(0, 156)
        Me.Label_TP7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP7.Name = "Label_TP7"
        Me.Label_TP7.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP7.TabIndex = 13
        Me.Label_TP7.Text = "7"
        Me.Label_TP7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP9
        '
        Me.Label_TP9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP9.Location = New System.Drawing.Point(0, 208)
        Me.Label_TP9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP9.Name = "Label_TP9"
        Me.Label_TP9.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP9.TabIndex = 15
        Me.Label_TP9.Text = "9"
        Me.Label_TP9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub
End Class
