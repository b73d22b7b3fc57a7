Partial Class Method_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Method_2))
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
        Me.Label_TP35.Text = "35"
        Me.Label_TP35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP36
        '
        Me.Label_TP36.BackColor = System.Drawing.Color.White
        Me.Label_TP36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP36.Location = New System.Drawing.Point(0, 910)
        Me.Label_TP36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP36.Name = "Label_TP36"
        Me.Label_TP36.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP36.TabIndex = 42
        Me.Label_TP36.Text = "36"
        Me.Label_TP36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP37
        '
        Me.Label_TP37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP37.Location = New System.Drawing.Point(0, 936)
        Me.Label_TP37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP37.Name = "Label_TP37"
        Me.Label_TP37.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP37.TabIndex = 43
        Me.Label_TP37.Text = "37"
        Me.Label_TP37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP38
        '
        Me.Label_TP38.BackColor = System.Drawing.Color.White
        Me.Label_TP38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP38.Location = New System.Drawing.Point(0, 962)
        Me.Label_TP38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP38.Name = "Label_TP38"
        Me.Label_TP38.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP38.TabIndex = 44
        Me.Label_TP38.Text = "38"
        Me.Label_TP38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP49
        '
        Me.Label_TP49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP49.Location = New System.Drawing.Point(0, 1248)
        Me.Label_TP49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP49.Name = "Label_TP49"
        Me.Label_TP49.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP49.TabIndex = 55
        Me.Label_TP49.Text = "49"
        Me.Label_TP49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP48
        '
        Me.Label_TP48.BackColor = System.Drawing.Color.White
        Me.Label_TP48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP48.Location = New System.Drawing.Point(0, 1222)
        Me.Label_TP48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP48.Name = "Label_TP48"
        Me.Label_TP48.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP48.TabIndex = 54
        Me.Label_TP48.Text = "48"
        Me.Label_TP48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP47
        '
        Me.Label_TP47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP47.Location = New System.Drawing.Point(0, 1196)
        Me.Label_TP47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP47.Name = "Label_TP47"
        Me.Label_TP47.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP47.TabIndex = 53
        Me.Label_TP47.Text = "47"
        Me.Label_TP47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP46
        '
        Me.Label_TP46.BackColor = System.Drawing.Color.White
        Me.Label_TP46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP46.Location = New System.Drawing.Point(0, 1170)
        Me.Label_TP46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP46.Name = "Label_TP46"
        Me.Label_TP46.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP46.TabIndex = 52
        Me.Label_TP46.Text = "46"
        Me.Label_TP46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP45
        '
        Me.Label_TP45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP45.Location = New System.Drawing.Point(0, 1144)
        Me.Label_TP45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP45.Name = "Label_TP45"
        Me.Label_TP45.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP45.TabIndex = 51
        Me.Label_TP45.Text = "45"
        Me.Label_TP45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP44
        '
        Me.Label_TP44.BackColor = System.Drawing.Color.White
        Me.Label_TP44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP44.Location = New System.Drawing.Point(0, 1118)
        Me.Label_TP44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP44.Name = "Label_TP44"
        Me.Label_TP44.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP44.TabIndex = 50
        Me.Label_TP44.Text = "44"
        Me.Label_TP44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP43
        '
        Me.Label_TP43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP43.Location = New System.Drawing.Point(0, 1092)
        Me.Label_TP43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP43.Name = "Label_TP43"
        Me.Label_TP43.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP43.TabIndex = 49
        Me.Label_TP43.Text = "43"
        Me.Label_TP43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP42
        '
        Me.Label_TP42.BackColor = System.Drawing.Color.White
        Me.Label_TP42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP42.Location = New System.Drawing.Point(0, 1066)
        Me.Label_TP42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP42.Name = "Label_TP42"
        Me.Label_TP42.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP42.TabIndex = 48
        Me.Label_TP42.Text = "42"
        Me.Label_TP42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP41
        '
        Me.Label_TP41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP41.Location = New System.Drawing.Point(0, 1040)
        Me.Label_TP41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP41.Name = "Label_TP41"
        Me.Label_TP41.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP41.TabIndex = 47
        Me.Label_TP41.Text = "41"
        Me.Label_TP41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP40
        '
        Me.Label_TP40.BackColor = System.Drawing.Color.White
        Me.Label_TP40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP40.Location = New System.Drawing.Point(0, 1014)
        Me.Label_TP40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP40.Name = "Label_TP40"
        Me.Label_TP40.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP40.TabIndex = 46
        Me.Label_TP40.Text = "40"
        Me.Label_TP40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP39
        '
        Me.Label_TP39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP39.Location = New System.Drawing.Point(0, 988)
        Me.Label_TP39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP39.Name = "Label_TP39"
        Me.Label_TP39.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP39.TabIndex = 45
        Me.Label_TP39.Text = "39"
        Me.Label_TP39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TP1
        '
        Me.Label_TP1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP1.Location = New System.Drawing.Point(0, 0)
        Me.Label_TP1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP1.Name = "Label_TP1"
        Me.Label_TP1.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP1.TabIndex = 7
        Me.Label_TP1.Text = "1"
        Me.Label_TP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_POINT29
        '
        Me.TextBox_POINT29.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT29.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT29.Location = New System.Drawing.Point(96, 728)
        Me.TextBox_POINT29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT29.Name = "TextBox_POINT29"
        Me.TextBox_POINT29.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT29.TabIndex = 732
        Me.TextBox_POINT29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.SystemColors.Control
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button25.ForeColor = System.Drawing.Color.Blue
        Me.Button25.Location = New System.Drawing.Point(51, 624)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(40, 26)
        Me.Button25.TabIndex = 694
        Me.Button25.Text = ">>"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.SystemColors.Control
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button46.ForeColor = System.Drawing.Color.Blue
        Me.Button46.Location = New System.Drawing.Point(51, 1170)
        Me.Button46.Margin = New System.Windows.Forms.Padding(0)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(40, 26)
        Me.Button46.TabIndex = 715
        Me.Button46.Text = ">>"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'TextBox_POINT47
        '
        Me.TextBox_POINT47.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT47.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT47.Location = New System.Drawing.Point(96, 1196)
        Me.TextBox_POINT47.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT47.Name = "TextBox_POINT47"
        Me.TextBox_POINT47.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT47.TabIndex = 719
        Me.TextBox_POINT47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT46
        '
        Me.TextBox_POINT46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT46.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT46.Location = New System.Drawing.Point(96, 1170)
        Me.TextBox_POINT46.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT46.Name = "TextBox_POINT46"
        Me.TextBox_POINT46.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT46.TabIndex = 718
        Me.TextBox_POINT46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Stack_Temperature
        '
        Me.Label_Stack_Temperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Temperature.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Stack_Temperature.Location = New System.Drawing.Point(388, 75)
        Me.Label_Stack_Temperature.Name = "Label_Stack_Temperature"
        Me.Label_Stack_Temperature.Size = New System.Drawing.Size(37, 20)
        Me.Label_Stack_Temperature.TabIndex = 838
        Me.Label_Stack_Temperature.Text = "°F" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label_Stack_Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_201a_Required
        '
        Me.Label_201a_Required.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_201a_Required.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_201a_Required.Location = New System.Drawing.Point(14, 52)
        Me.Label_201a_Required.Name = "Label_201a_Required"
        Me.Label_201a_Required.Size = New System.Drawing.Size(213, 23)
        Me.Label_201a_Required.TabIndex = 829
        Me.Label_201a_Required.Text = "* Required for 201a."
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Blue
        Me.Label18.Location = New System.Drawing.Point(9, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(255, 23)
        Me.Label18.TabIndex = 828
        Me.Label18.Text = "(Preliminary Velocity Traverse)"
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox8.ErrorImage = Nothing
        Me.PictureBox8.Location = New System.Drawing.Point(169, 371)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(42, 24)
        Me.PictureBox8.TabIndex = 798
        Me.PictureBox8.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.BackgroundImage = CType(resources.GetObject("PictureBox4.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Location = New System.Drawing.Point(6, 387)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(84, 53)
        Me.PictureBox4.TabIndex = 792
        Me.PictureBox4.TabStop = False
        '
        'Label_H2O_b
        '
        Me.Label_H2O_b.BackColor = System.Drawing.Color.Transparent
        Me.Label_H2O_b.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_H2O_b.Location = New System.Drawing.Point(353, 83)
        Me.Label_H2O_b.Name = "Label_H2O_b"
        Me.Label_H2O_b.Size = New System.Drawing.Size(10, 15)
        Me.Label_H2O_b.TabIndex = 791
        Me.Label_H2O_b.Text = "2"
        Me.Label_H2O_b.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.LightCyan
        Me.Label9.Location = New System.Drawing.Point(173, 384)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(13, 13)
        Me.Label9.TabIndex = 777
        Me.Label9.Text = "2"
        '
        'Label_Delta_P_Avg_Measuring
        '
        Me.Label_Delta_P_Avg_Measuring.BackColor = System.Drawing.Color.Blue
        Me.Label_Delta_P_Avg_Measuring.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Delta_P_Avg_Measuring.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Avg_Measuring.ForeColor = System.Drawing.Color.White
        Me.Label_Delta_P_Avg_Measuring.Location = New System.Drawing.Point(0, 0)
        Me.Label_Delta_P_Avg_Measuring.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Delta_P_Avg_Measuring.Name = "Label_Delta_P_Avg_Measuring"
        Me.Label_Delta_P_Avg_Measuring.Size = New System.Drawing.Size(446, 30)
        Me.Label_Delta_P_Avg_Measuring.TabIndex = 669
        Me.Label_Delta_P_Avg_Measuring.Text = "  [ Optional ]  Delta-P Average by Direct Measuring"
        Me.Label_Delta_P_Avg_Measuring.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(9, 341)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(212, 44)
        Me.Label5.TabIndex = 768
        Me.Label5.Text = "Equation used to calculate Delta-P Average."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(28, 384)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(170, 59)
        Me.PictureBox1.TabIndex = 776
        Me.PictureBox1.TabStop = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.SystemColors.Control
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button51.ForeColor = System.Drawing.Color.Blue
        Me.Button51.Location = New System.Drawing.Point(169, 168)
        Me.Button51.Margin = New System.Windows.Forms.Padding(0)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(40, 26)
        Me.Button51.TabIndex = 715
        Me.Button51.Text = ">>"
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button_Set_Sample_Time
        '
        Me.Button_Set_Sample_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Set_Sample_Time.Location = New System.Drawing.Point(493, 543)
        Me.Button_Set_Sample_Time.Name = "Button_Set_Sample_Time"
        Me.Button_Set_Sample_Time.Size = New System.Drawing.Size(137, 28)
        Me.Button_Set_Sample_Time.TabIndex = 840
        Me.Button_Set_Sample_Time.Text = "Set Sample Time"
        Me.Button_Set_Sample_Time.UseVisualStyleBackColor = True
        '
        'Panel_Line_2
        '
        Me.Panel_Line_2.BackColor = System.Drawing.Color.Brown
        Me.Panel_Line_2.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_2.Location = New System.Drawing.Point(453, 501)
        Me.Panel_Line_2.Name = "Panel_Line_2"
        Me.Panel_Line_2.Size = New System.Drawing.Size(28, 2)
        Me.Panel_Line_2.TabIndex = 841
        Me.Panel_Line_2.Visible = False
        '
        'Panel_Line_1
        '
        Me.Panel_Line_1.BackColor = System.Drawing.Color.Brown
        Me.Panel_Line_1.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_1.Location = New System.Drawing.Point(453, 472)
        Me.Panel_Line_1.Name = "Panel_Line_1"
        Me.Panel_Line_1.Size = New System.Drawing.Size(28, 2)
        Me.Panel_Line_1.TabIndex = 842
        Me.Panel_Line_1.Visible = False
        '
        'Panel_Line_19
        '
        Me.Panel_Line_19.BackColor = System.Drawing.Color.Brown
        Me.Panel_Line_19.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_19.Location = New System.Drawing.Point(453, 531)
        Me.Panel_Line_19.Name = "Panel_Line_19"
        Me.Panel_Line_19.Size = New System.Drawing.Size(28, 2)
        Me.Panel_Line_19.TabIndex = 843
        '
        'Method_2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.WelteTra.My.Resources.Resources.background_textures_038
        Me.ClientSize = New System.Drawing.Size(962, 573)
        Me.Controls.Add(Me.Panel_Line_19)
        Me.Controls.Add(Me.Panel_Line_1)
        Me.Controls.Add(Me.Panel_Line_2)
        Me.Controls.Add(Me.Panel_Line_3)
        Me.Controls.Add(Me.Button_Set_Sample_Time)
        Me.Controls.Add(Me.Button_Pitot)
        Me.Controls.Add(Me.Panel_Vel_Cal)
        Me.Controls.Add(Me.Panel_Line_4)
        Me.Controls.Add(Me.Panel_Line_14)
        Me.Controls.Add(Me.Panel_Line_13)
        Me.Controls.Add(Me.Panel_Line_12)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel_Measure_Del_P)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.MinimizeBox = False
        Me.Name = "Method_2"
        Me.Panel_Stack_Vel_Cal.ResumeLayout(False)
        Me.Panel_Stack_Vel_Cal.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Vel_Cal.ResumeLayout(False)
        Me.Panel_Vel_Cal.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Measure_Del_P.ResumeLayout(False)
        Me.Panel_Measure_Del_P.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
