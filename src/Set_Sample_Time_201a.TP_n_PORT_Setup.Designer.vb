Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        '
        'Label_POINT5
        '
        Me.Label_POINT5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT5.Name = "Label_POINT5"
        Me.Label_POINT5.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT5.TabIndex = 858
        Me.Label_POINT5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT27
        '
        Me.Label_PORT27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_PORT27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT27.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT27.Location = New System.Drawing.Point(42, 676)
        Me.Label_PORT27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT27.Name = "Label_PORT27"
        Me.Label_PORT27.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT27.TabIndex = 880
        Me.Label_PORT27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT4
        '
        Me.Label_POINT4.BackColor = System.Drawing.Color.White
        Me.Label_POINT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT4.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT4.Location = New System.Drawing.Point(78, 78)
        Me.Label_POINT4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT4.Name = "Label_POINT4"
        Me.Label_POINT4.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT4.TabIndex = 857
        Me.Label_POINT4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT3
        '
        Me.Label_POINT3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT3.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT3.Location = New System.Drawing.Point(78, 52)
        Me.Label_POINT3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT3.Name = "Label_POINT3"
        Me.Label_POINT3.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT3.TabIndex = 856
        Me.Label_POINT3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT26
        '
        Me.Label_PORT26.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label_PORT26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT26.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT26.Location = New System.Drawing.Point(42, 650)
        Me.Label_PORT26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT26.Name = "Label_PORT26"
        Me.Label_PORT26.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT26.TabIndex = 879
        Me.Label_PORT26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT2
        '
        Me.Label_POINT2.BackColor = System.Drawing.Color.White
        Me.Label_POINT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT2.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT2.Location = New System.Drawing.Point(78, 26)
        Me.Label_POINT2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT2.Name = "Label_POINT2"
        Me.Label_POINT2.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT2.TabIndex = 855
        Me.Label_POINT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_POINT1
        '
        Me.Label_POINT1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_POINT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_POINT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_POINT1.ForeColor = System.Drawing.Color.Blue
        Me.Label_POINT1.Location = New System.Drawing.Point(78, 0)
        Me.Label_POINT1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_POINT1.Name = "Label_POINT1"
        Me.Label_POINT1.Size = New System.Drawing.Size(36, 26)
        Me.Label_POINT1.TabIndex = 854
        Me.Label_POINT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT25
        '
        Me.Label_PORT25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT25.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT25.Location = New System.Drawing.Point(42, 624)
        Me.Label_PORT25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT25.Name = "Label_PORT25"
        Me.Label_PORT25.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT25.TabIndex = 878
        Me.Label_PORT25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT24
        '
        Me.Label_PORT24.BackColor = System.Drawing.Color.White
        Me.Label_PORT24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT24.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT24.Location = New System.Drawing.Point(42, 598)
        Me.Label_PORT24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT24.Name = "Label_PORT24"
        Me.Label_PORT24.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT24.TabIndex = 877
        Me.Label_PORT24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT23
        '
        Me.Label_PORT23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT23.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT23.Location = New System.Drawing.Point(42, 572)
        Me.Label_PORT23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT23.Name = "Label_PORT23"
        Me.Label_PORT23.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT23.TabIndex = 876
        Me.Label_PORT23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT22
        '
        Me.Label_PORT22.BackColor = System.Drawing.Color.White
        Me.Label_PORT22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT22.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT22.Location = New System.Drawing.Point(42, 546)
        Me.Label_PORT22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT22.Name = "Label_PORT22"
        Me.Label_PORT22.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT22.TabIndex = 875
        Me.Label_PORT22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT21
        '
        Me.Label_PORT21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT21.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT21.Location = New System.Drawing.Point(42, 520)
        Me.Label_PORT21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT21.Name = "Label_PORT21"
        Me.Label_PORT21.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT21.TabIndex = 874
        Me.Label_PORT21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT20
        '
        Me.Label_PORT20.BackColor = System.Drawing.Color.White
        Me.Label_PORT20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT20.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT20.Location = New System.Drawing.Point(42, 494)
        Me.Label_PORT20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT20.Name = "Label_PORT20"
        Me.Label_PORT20.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT20.TabIndex = 873
        Me.Label_PORT20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT19
        '
        Me.Label_PORT19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT19.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT19.Location = New System.Drawing.Point(42, 468)
        Me.Label_PORT19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT19.Name = "Label_PORT19"
        Me.Label_PORT19.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT19.TabIndex = 872
        Me.Label_PORT19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT18
        '
        Me.Label_PORT18.BackColor = System.Drawing.Color.White
        Me.Label_PORT18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT18.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT18.Location = New System.Drawing.Point(42, 442)
        Me.Label_PORT18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT18.Name = "Label_PORT18"
        Me.Label_PORT18.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT18.TabIndex = 871
        Me.Label_PORT18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT17
        '
        Me.Label_PORT17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT17.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT17.Location = New System.Drawing.Point(42, 416)
        Me.Label_PORT17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT17.Name = "Label_PORT17"
        Me.Label_PORT17.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT17.TabIndex = 870
        Me.Label_PORT17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT16
        '
        Me.Label_PORT16.BackColor = System.Drawing.Color.White
        Me.Label_PORT16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT16.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT16.Location = New System.Drawing.Point(42, 390)
        Me.Label_PORT16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT16.Name = "Label_PORT16"
        Me.Label_PORT16.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT16.TabIndex = 869
        Me.Label_PORT16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT15
        '
        Me.Label_PORT15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT15.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT15.Location = New System.Drawing.Point(42, 364)
        Me.Label_PORT15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT15.Name = "Label_PORT15"
        Me.Label_PORT15.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT15.TabIndex = 868
        Me.Label_PORT15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT14
        '
        Me.Label_PORT14.BackColor = System.Drawing.Color.White
        Me.Label_PORT14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT14.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT14.Location = New System.Drawing.Point(42, 338)
        Me.Label_PORT14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT14.Name = "Label_PORT14"
        Me.Label_PORT14.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT14.TabIndex = 867
        Me.Label_PORT14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT13
        '
        Me.Label_PORT13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT13.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT13.Location = New System.Drawing.Point(42, 312)
        Me.Label_PORT13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT13.Name = "Label_PORT13"
        Me.Label_PORT13.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT13.TabIndex = 866
        Me.Label_PORT13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT12
        '
        Me.Label_PORT12.BackColor = System.Drawing.Color.White
        Me.Label_PORT12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT12.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT12.Location = New System.Drawing.Point(42, 286)
        Me.Label_PORT12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT12.Name = "Label_PORT12"
        Me.Label_PORT12.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT12.TabIndex = 865
        Me.Label_PORT12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT11
        '
        Me.Label_PORT11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT11.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT11.Location = New System.Drawing.Point(42, 260)
        Me.Label_PORT11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT11.Name = "Label_PORT11"
        Me.Label_PORT11.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT11.TabIndex = 864
        Me.Label_PORT11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT10
        '
        Me.Label_PORT10.BackColor = System.Drawing.Color.White
        Me.Label_PORT10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT10.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT10.Location = New System.Drawing.Point(42, 234)
        Me.Label_PORT10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT10.Name = "Label_PORT10"
        Me.Label_PORT10.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT10.TabIndex = 863
        Me.Label_PORT10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT9
        '
        Me.Label_PORT9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT9.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT9.Location = New System.Drawing.Point(42, 208)
        Me.Label_PORT9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT9.Name = "Label_PORT9"
        Me.Label_PORT9.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT9.TabIndex = 862
        Me.Label_PORT9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT8
        '
        Me.Label_PORT8.BackColor = System.Drawing.Color.White
        Me.Label_PORT8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT8.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT8.Location = New System.Drawing.Point(42, 182)
        Me.Label_PORT8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT8.Name = "Label_PORT8"
        Me.Label_PORT8.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT8.TabIndex = 861
        Me.Label_PORT8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT7
        '
        Me.Label_PORT7.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT7.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT7.Location = New System.Drawing.Point(42, 156)
        Me.Label_PORT7.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT7.Name = "Label_PORT7"
        Me.Label_PORT7.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT7.TabIndex = 860
        Me.Label_PORT7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT6
        '
        Me.Label_PORT6.BackColor = System.Drawing.Color.White
        Me.Label_PORT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT6.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT6.Location = New System.Drawing.Point(42, 130)
        Me.Label_PORT6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT6.Name = "Label_PORT6"
        Me.Label_PORT6.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT6.TabIndex = 859
        Me.Label_PORT6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT5
        '
        Me.Label_PORT5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT5.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT5.Location = New System.Drawing.Point(42, 104)
        Me.Label_PORT5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT5.Name = "Label_PORT5"
        Me.Label_PORT5.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT5.TabIndex = 858
        Me.Label_PORT5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT4
        '
        Me.Label_PORT4.BackColor = System.Drawing.Color.White
        Me.Label_PORT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT4.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT4.Location = New System.Drawing.Point(42, 78)
        Me.Label_PORT4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT4.Name = "Label_PORT4"
        Me.Label_PORT4.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT4.TabIndex = 857
        Me.Label_PORT4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT3
        '
        Me.Label_PORT3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT3.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT3.Location = New System.Drawing.Point(42, 52)
        Me.Label_PORT3.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT3.Name = "Label_PORT3"
        Me.Label_PORT3.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT3.TabIndex = 856
        Me.Label_PORT3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT2
        '
        Me.Label_PORT2.BackColor = System.Drawing.Color.White
        Me.Label_PORT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT2.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT2.Location = New System.Drawing.Point(42, 26)
        Me.Label_PORT2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT2.Name = "Label_PORT2"
        Me.Label_PORT2.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT2.TabIndex = 855
        Me.Label_PORT2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PORT1
        '
        Me.Label_PORT1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PORT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_PORT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PORT1.ForeColor = System.Drawing.Color.Blue
        Me.Label_PORT1.Location = New System.Drawing.Point(42, 0)
        Me.Label_PORT1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_PORT1.Name = "Label_PORT1"
        Me.Label_PORT1.Size = New System.Drawing.Size(36, 26)
        Me.Label_PORT1.TabIndex = 854
        Me.Label_PORT1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        '
        'Label_TP10
        '
        Me.Label_TP10.BackColor = System.Drawing.Color.White
        Me.Label_TP10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP10.Location = New System.Drawing.Point(0, 234)
        Me.Label_TP10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP10.Name = "Label_TP10"
        Me.Label_TP10.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP10.TabIndex = 16
        Me.Label_TP10.Text = "10"
        Me.Label_TP10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP12
        '
        Me.Label_TP12.BackColor = System.Drawing.Color.White
        Me.Label_TP12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP12.Location = New System.Drawing.Point(0, 286)
        Me.Label_TP12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP12.Name = "Label_TP12"
        Me.Label_TP12.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP12.TabIndex = 18
        Me.Label_TP12.Text = "12"
        Me.Label_TP12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP13
        '
        Me.Label_TP13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP13.Location = New System.Drawing.Point(0, 312)
        Me.Label_TP13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP13.Name = "Label_TP13"
        Me.Label_TP13.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP13.TabIndex = 19
        Me.Label_TP13.Text = "13"
        Me.Label_TP13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP14
        '
        Me.Label_TP14.BackColor = System.Drawing.Color.White
        Me.Label_TP14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP14.Location = New System.Drawing.Point(0, 338)
        Me.Label_TP14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP14.Name = "Label_TP14"
        Me.Label_TP14.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP14.TabIndex = 20
        Me.Label_TP14.Text = "14"
        Me.Label_TP14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP15
        '
        Me.Label_TP15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP15.Location = New System.Drawing.Point(0, 364)
        Me.Label_TP15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP15.Name = "Label_TP15"
        Me.Label_TP15.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP15.TabIndex = 21
        Me.Label_TP15.Text = "15"
        Me.Label_TP15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP16
        '
        Me.Label_TP16.BackColor = System.Drawing.Color.White
        Me.Label_TP16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP16.Location = New System.Drawing.Point(0, 390)
        Me.Label_TP16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP16.Name = "Label_TP16"
        Me.Label_TP16.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP16.TabIndex = 22
        Me.Label_TP16.Text = "16"
        Me.Label_TP16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP17
        '
        Me.Label_TP17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP17.Location = New System.Drawing.Point(0, 416)
        Me.Label_TP17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP17.Name = "Label_TP17"
        Me.Label_TP17.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP17.TabIndex = 23
        Me.Label_TP17.Text = "17"
        Me.Label_TP17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP18
        '
        Me.Label_TP18.BackColor = System.Drawing.Color.White
        Me.Label_TP18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP18.Location = New System.Drawing.Point(0, 442)
        Me.Label_TP18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP18.Name = "Label_TP18"
        Me.Label_TP18.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP18.TabIndex = 24
        Me.Label_TP18.Text = "18"
        Me.Label_TP18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP19
        '
        Me.Label_TP19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP19.Location = New System.Drawing.Point(0, 468)
        Me.Label_TP19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP19.Name = "Label_TP19"
        Me.Label_TP19.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP19.TabIndex = 25
        Me.Label_TP19.Text = "19"
        Me.Label_TP19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP20
        '
        Me.Label_TP20.BackColor = System.Drawing.Color.White
        Me.Label_TP20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP20.Location = New System.Drawing.Point(0, 494)
        Me.Label_TP20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP20.Name = "Label_TP20"
        Me.Label_TP20.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP20.TabIndex = 26
        Me.Label_TP20.Text = "20"
        Me.Label_TP20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP21
        '
        Me.Label_TP21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP21.Location = New System.Drawing.Point(0, 520)
        Me.Label_TP21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP21.Name = "Label_TP21"
        Me.Label_TP21.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP21.TabIndex = 27
        Me.Label_TP21.Text = "21"
        Me.Label_TP21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP22
        '
        Me.Label_TP22.BackColor = System.Drawing.Color.White
        Me.Label_TP22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP22.Location = New System.Drawing.Point(0, 546)
        Me.Label_TP22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP22.Name = "Label_TP22"
        Me.Label_TP22.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP22.TabIndex = 28
        Me.Label_TP22.Text = "22"
        Me.Label_TP22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP23
        '
        Me.Label_TP23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP23.Location = New System.Drawing.Point(0, 572)
        Me.Label_TP23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP23.Name = "Label_TP23"
        Me.Label_TP23.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP23.TabIndex = 29
        Me.Label_TP23.Text = "23"
        Me.Label_TP23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP24
        '
        Me.Label_TP24.BackColor = System.Drawing.Color.White
        Me.Label_TP24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP24.Location = New System.Drawing.Point(0, 598)
        Me.Label_TP24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP24.Name = "Label_TP24"
        Me.Label_TP24.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP24.TabIndex = 30
        Me.Label_TP24.Text = "24"
        Me.Label_TP24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP25
        '
        Me.Label_TP25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP25.Location = New System.Drawing.Point(0, 624)
        Me.Label_TP25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP25.Name = "Label_TP25"
        Me.Label_TP25.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP25.TabIndex = 31
        Me.Label_TP25.Text = "25"
        Me.Label_TP25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP26
        '
        Me.Label_TP26.BackColor = System.Drawing.Color.White
        Me.Label_TP26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP26.Location = New System.Drawing.Point(0, 650)
        Me.Label_TP26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP26.Name = "Label_TP26"
        Me.Label_TP26.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP26.TabIndex = 32
        Me.Label_TP26.Text = "26"
        Me.Label_TP26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP27
        '
        Me.Label_TP27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP27.Location = New System.Drawing.Point(0, 676)
        Me.Label_TP27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP27.Name = "Label_TP27"
        Me.Label_TP27.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP27.TabIndex = 33
        Me.Label_TP27.Text = "27"
        Me.Label_TP27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP28
        '
        Me.Label_TP28.BackColor = System.Drawing.Color.White
        Me.Label_TP28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP28.Location = New System.Drawing.Point(0, 702)
        Me.Label_TP28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP28.Name = "Label_TP28"
        Me.Label_TP28.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP28.TabIndex = 34
        Me.Label_TP28.Text = "28"
        Me.Label_TP28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP29
        '
        Me.Label_TP29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP29.Location = New System.Drawing.Point(0, 728)
        Me.Label_TP29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP29.Name = "Label_TP29"
        Me.Label_TP29.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP29.TabIndex = 35
        Me.Label_TP29.Text = "29"
        Me.Label_TP29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP30
        '
        Me.Label_TP30.BackColor = System.Drawing.Color.White
        Me.Label_TP30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP30.Location = New System.Drawing.Point(0, 754)
        Me.Label_TP30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP30.Name = "Label_TP30"
        Me.Label_TP30.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP30.TabIndex = 36
        Me.Label_TP30.Text = "30"
        Me.Label_TP30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP31
        '
        Me.Label_TP31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP31.Location = New System.Drawing.Point(0, 780)
        Me.Label_TP31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP31.Name = "Label_TP31"
        Me.Label_TP31.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP31.TabIndex = 37
        Me.Label_TP31.Text = "31"
        Me.Label_TP31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP32
        '
        Me.Label_TP32.BackColor = System.Drawing.Color.White
        Me.Label_TP32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP32.Location = New System.Drawing.Point(0, 806)
        Me.Label_TP32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP32.Name = "Label_TP32"
        Me.Label_TP32.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP32.TabIndex = 38
        Me.Label_TP32.Text = "32"
        Me.Label_TP32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP33
        '
        Me.Label_TP33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP33.Location = New System.Drawing.Point(0, 832)
        Me.Label_TP33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP33.Name = "Label_TP33"
        Me.Label_TP33.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP33.TabIndex = 39
        Me.Label_TP33.Text = "33"
        Me.Label_TP33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP34
        '
        Me.Label_TP34.BackColor = System.Drawing.Color.White
        Me.Label_TP34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP34.Location = New System.Drawing.Point(0, 858)
        Me.Label_TP34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP34.Name = "Label_TP34"
        Me.Label_TP34.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP34.TabIndex = 40
        Me.Label_TP34.Text = "34"
        Me.Label_TP34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP35
        '
        Me.Label_TP35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP35.Location = New System.Drawing.Point(0, 884)
        Me.Label_TP35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP35.Name = "Label_TP35"
        Me.Label_TP35.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP35.TabIndex = 41
    End Sub

End Class
