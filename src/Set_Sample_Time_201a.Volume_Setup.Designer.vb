Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT18, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT17, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT33, 1, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT16, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT15, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT32, 1, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT14, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT13, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT31, 1, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT12, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT11, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT30, 1, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT10, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT9, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT29, 1, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT8, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT7, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT28, 1, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT6, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT5, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT27, 1, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT4, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT26, 1, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_POINT1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT25, 1, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT24, 1, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT23, 1, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT22, 1, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT21, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT20, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT19, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT18, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT17, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT16, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT15, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT14, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT13, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT12, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT11, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT10, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT9, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT8, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT7, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT6, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_PORT1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP12, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP13, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP14, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP15, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP16, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP17, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP18, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP19, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP20, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP21, 0, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP22, 0, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP23, 0, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP24, 0, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP25, 0, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP26, 0, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP27, 0, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP28, 0, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP29, 0, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP30, 0, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP31, 0, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP32, 0, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP33, 0, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP34, 0, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP35, 0, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP36, 0, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP37, 0, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP38, 0, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP49, 0, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP48, 0, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP47, 0, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP46, 0, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP45, 0, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP44, 0, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP43, 0, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP42, 0, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP41, 0, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP40, 0, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP39, 0, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP11, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Pre_Temp39, 6, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Pre_Cal_Dwell_Time30, 5, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Pre_Cal_Dwell_Time31, 5, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Volume9, 12, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Actual_Dwell_Sec1, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_Actual_Temp1, 10, 0)
        Me.TableLayoutPanel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(15, 77)
        Me.TableLayoutPanel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 49
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(630, 329)
        Me.TableLayoutPanel1.TabIndex = 664
        '
        'Label_Volume1
        '
        Me.Label_Volume1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume1.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume1.Location = New System.Drawing.Point(552, 0)
        Me.Label_Volume1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume1.Name = "Label_Volume1"
        Me.Label_Volume1.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume1.TabIndex = 855
        Me.Label_Volume1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume48
        '
        Me.Label_Volume48.BackColor = System.Drawing.Color.White
        Me.Label_Volume48.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume48.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume48.Location = New System.Drawing.Point(552, 1222)
        Me.Label_Volume48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume48.Name = "Label_Volume48"
        Me.Label_Volume48.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume48.TabIndex = 858
        Me.Label_Volume48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume46
        '
        Me.Label_Volume46.BackColor = System.Drawing.Color.White
        Me.Label_Volume46.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume46.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume46.Location = New System.Drawing.Point(552, 1170)
        Me.Label_Volume46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume46.Name = "Label_Volume46"
        Me.Label_Volume46.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume46.TabIndex = 858
        Me.Label_Volume46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume44
        '
        Me.Label_Volume44.BackColor = System.Drawing.Color.White
        Me.Label_Volume44.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume44.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume44.Location = New System.Drawing.Point(552, 1118)
        Me.Label_Volume44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume44.Name = "Label_Volume44"
        Me.Label_Volume44.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume44.TabIndex = 858
        Me.Label_Volume44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume42
        '
        Me.Label_Volume42.BackColor = System.Drawing.Color.White
        Me.Label_Volume42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume42.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume42.Location = New System.Drawing.Point(552, 1066)
        Me.Label_Volume42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume42.Name = "Label_Volume42"
        Me.Label_Volume42.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume42.TabIndex = 858
        Me.Label_Volume42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume40
        '
        Me.Label_Volume40.BackColor = System.Drawing.Color.White
        Me.Label_Volume40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume40.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume40.Location = New System.Drawing.Point(552, 1014)
        Me.Label_Volume40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume40.Name = "Label_Volume40"
        Me.Label_Volume40.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume40.TabIndex = 858
        Me.Label_Volume40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume38
        '
        Me.Label_Volume38.BackColor = System.Drawing.Color.White
        Me.Label_Volume38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume38.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume38.Location = New System.Drawing.Point(552, 962)
        Me.Label_Volume38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume38.Name = "Label_Volume38"
        Me.Label_Volume38.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume38.TabIndex = 858
        Me.Label_Volume38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume36
        '
        Me.Label_Volume36.BackColor = System.Drawing.Color.White
        Me.Label_Volume36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume36.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume36.Location = New System.Drawing.Point(552, 910)
        Me.Label_Volume36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume36.Name = "Label_Volume36"
        Me.Label_Volume36.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume36.TabIndex = 858
        Me.Label_Volume36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume34
        '
        Me.Label_Volume34.BackColor = System.Drawing.Color.White
        Me.Label_Volume34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume34.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume34.Location = New System.Drawing.Point(552, 858)
        Me.Label_Volume34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume34.Name = "Label_Volume34"
        Me.Label_Volume34.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume34.TabIndex = 858
        Me.Label_Volume34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume32
        '
        Me.Label_Volume32.BackColor = System.Drawing.Color.White
        Me.Label_Volume32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume32.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume32.Location = New System.Drawing.Point(552, 806)
        Me.Label_Volume32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume32.Name = "Label_Volume32"
        Me.Label_Volume32.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume32.TabIndex = 858
        Me.Label_Volume32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume30
        '
        Me.Label_Volume30.BackColor = System.Drawing.Color.White
        Me.Label_Volume30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume30.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume30.Location = New System.Drawing.Point(552, 754)
        Me.Label_Volume30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume30.Name = "Label_Volume30"
        Me.Label_Volume30.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume30.TabIndex = 858
        Me.Label_Volume30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume28
        '
        Me.Label_Volume28.BackColor = System.Drawing.Color.White
        Me.Label_Volume28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume28.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume28.Location = New System.Drawing.Point(552, 702)
        Me.Label_Volume28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume28.Name = "Label_Volume28"
        Me.Label_Volume28.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume28.TabIndex = 858
        Me.Label_Volume28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume26
        '
        Me.Label_Volume26.BackColor = System.Drawing.Color.White
        Me.Label_Volume26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume26.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume26.Location = New System.Drawing.Point(552, 650)
        Me.Label_Volume26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume26.Name = "Label_Volume26"
        Me.Label_Volume26.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume26.TabIndex = 858
        Me.Label_Volume26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume24
        '
        Me.Label_Volume24.BackColor = System.Drawing.Color.White
        Me.Label_Volume24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume24.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume24.Location = New System.Drawing.Point(552, 598)
        Me.Label_Volume24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume24.Name = "Label_Volume24"
        Me.Label_Volume24.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume24.TabIndex = 858
        Me.Label_Volume24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume22
        '
        Me.Label_Volume22.BackColor = System.Drawing.Color.White
        Me.Label_Volume22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume22.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume22.Location = New System.Drawing.Point(552, 546)
        Me.Label_Volume22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume22.Name = "Label_Volume22"
        Me.Label_Volume22.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume22.TabIndex = 858
        Me.Label_Volume22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume20
        '
        Me.Label_Volume20.BackColor = System.Drawing.Color.White
        Me.Label_Volume20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume20.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume20.Location = New System.Drawing.Point(552, 494)
        Me.Label_Volume20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume20.Name = "Label_Volume20"
        Me.Label_Volume20.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume20.TabIndex = 858
        Me.Label_Volume20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume18
        '
        Me.Label_Volume18.BackColor = System.Drawing.Color.White
        Me.Label_Volume18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume18.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume18.Location = New System.Drawing.Point(552, 442)
        Me.Label_Volume18.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume18.Name = "Label_Volume18"
        Me.Label_Volume18.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume18.TabIndex = 858
        Me.Label_Volume18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume16
        '
        Me.Label_Volume16.BackColor = System.Drawing.Color.White
        Me.Label_Volume16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume16.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume16.Location = New System.Drawing.Point(552, 390)
        Me.Label_Volume16.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume16.Name = "Label_Volume16"
        Me.Label_Volume16.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume16.TabIndex = 858
        Me.Label_Volume16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume14
        '
        Me.Label_Volume14.BackColor = System.Drawing.Color.White
        Me.Label_Volume14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume14.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume14.Location = New System.Drawing.Point(552, 338)
        Me.Label_Volume14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume14.Name = "Label_Volume14"
        Me.Label_Volume14.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume14.TabIndex = 858
        Me.Label_Volume14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume12
        '
        Me.Label_Volume12.BackColor = System.Drawing.Color.White
        Me.Label_Volume12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume12.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume12.Location = New System.Drawing.Point(552, 286)
        Me.Label_Volume12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume12.Name = "Label_Volume12"
        Me.Label_Volume12.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume12.TabIndex = 858
        Me.Label_Volume12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume10
        '
        Me.Label_Volume10.BackColor = System.Drawing.Color.White
        Me.Label_Volume10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume10.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume10.Location = New System.Drawing.Point(552, 234)
        Me.Label_Volume10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume10.Name = "Label_Volume10"
        Me.Label_Volume10.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume10.TabIndex = 858
        Me.Label_Volume10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume8
        '
        Me.Label_Volume8.BackColor = System.Drawing.Color.White
        Me.Label_Volume8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume8.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume8.Location = New System.Drawing.Point(552, 182)
        Me.Label_Volume8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume8.Name = "Label_Volume8"
        Me.Label_Volume8.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume8.TabIndex = 858
        Me.Label_Volume8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume6
        '
        Me.Label_Volume6.BackColor = System.Drawing.Color.White
        Me.Label_Volume6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume6.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume6.Location = New System.Drawing.Point(552, 130)
        Me.Label_Volume6.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume6.Name = "Label_Volume6"
        Me.Label_Volume6.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume6.TabIndex = 858
        Me.Label_Volume6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume4
        '
        Me.Label_Volume4.BackColor = System.Drawing.Color.White
        Me.Label_Volume4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume4.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume4.Location = New System.Drawing.Point(552, 78)
        Me.Label_Volume4.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume4.Name = "Label_Volume4"
        Me.Label_Volume4.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume4.TabIndex = 858
        Me.Label_Volume4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume49
        '
        Me.Label_Volume49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume49.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume49.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume49.Location = New System.Drawing.Point(552, 1248)
        Me.Label_Volume49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume49.Name = "Label_Volume49"
        Me.Label_Volume49.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume49.TabIndex = 857
        Me.Label_Volume49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume47
        '
        Me.Label_Volume47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume47.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume47.Location = New System.Drawing.Point(552, 1196)
        Me.Label_Volume47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume47.Name = "Label_Volume47"
        Me.Label_Volume47.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume47.TabIndex = 857
        Me.Label_Volume47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume45
        '
        Me.Label_Volume45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume45.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume45.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume45.Location = New System.Drawing.Point(552, 1144)
        Me.Label_Volume45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume45.Name = "Label_Volume45"
        Me.Label_Volume45.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume45.TabIndex = 857
        Me.Label_Volume45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume43
        '
        Me.Label_Volume43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume43.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume43.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume43.Location = New System.Drawing.Point(552, 1092)
        Me.Label_Volume43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume43.Name = "Label_Volume43"
        Me.Label_Volume43.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume43.TabIndex = 857
        Me.Label_Volume43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume41
        '
        Me.Label_Volume41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume41.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume41.Location = New System.Drawing.Point(552, 1040)
        Me.Label_Volume41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume41.Name = "Label_Volume41"
        Me.Label_Volume41.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume41.TabIndex = 857
        Me.Label_Volume41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume39
        '
        Me.Label_Volume39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume39.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume39.Location = New System.Drawing.Point(552, 988)
        Me.Label_Volume39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume39.Name = "Label_Volume39"
        Me.Label_Volume39.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume39.TabIndex = 857
        Me.Label_Volume39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume37
        '
        Me.Label_Volume37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume37.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume37.Location = New System.Drawing.Point(552, 936)
        Me.Label_Volume37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume37.Name = "Label_Volume37"
        Me.Label_Volume37.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume37.TabIndex = 857
        Me.Label_Volume37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume35
        '
        Me.Label_Volume35.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume35.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume35.Location = New System.Drawing.Point(552, 884)
        Me.Label_Volume35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume35.Name = "Label_Volume35"
        Me.Label_Volume35.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume35.TabIndex = 857
        Me.Label_Volume35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume33
        '
        Me.Label_Volume33.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume33.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume33.Location = New System.Drawing.Point(552, 832)
        Me.Label_Volume33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume33.Name = "Label_Volume33"
        Me.Label_Volume33.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume33.TabIndex = 857
        Me.Label_Volume33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume31
        '
        Me.Label_Volume31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume31.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume31.Location = New System.Drawing.Point(552, 780)
        Me.Label_Volume31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume31.Name = "Label_Volume31"
        Me.Label_Volume31.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume31.TabIndex = 857
        Me.Label_Volume31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume29
        '
        Me.Label_Volume29.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume29.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume29.Location = New System.Drawing.Point(552, 728)
        Me.Label_Volume29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume29.Name = "Label_Volume29"
        Me.Label_Volume29.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume29.TabIndex = 857
        Me.Label_Volume29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume27
        '
        Me.Label_Volume27.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume27.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume27.Location = New System.Drawing.Point(552, 676)
        Me.Label_Volume27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume27.Name = "Label_Volume27"
        Me.Label_Volume27.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume27.TabIndex = 857
        Me.Label_Volume27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume25
        '
        Me.Label_Volume25.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume25.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume25.Location = New System.Drawing.Point(552, 624)
        Me.Label_Volume25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume25.Name = "Label_Volume25"
        Me.Label_Volume25.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume25.TabIndex = 857
        Me.Label_Volume25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume23
        '
        Me.Label_Volume23.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume23.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume23.Location = New System.Drawing.Point(552, 572)
        Me.Label_Volume23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume23.Name = "Label_Volume23"
        Me.Label_Volume23.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume23.TabIndex = 857
        Me.Label_Volume23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume21
        '
        Me.Label_Volume21.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume21.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume21.Location = New System.Drawing.Point(552, 520)
        Me.Label_Volume21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume21.Name = "Label_Volume21"
        Me.Label_Volume21.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume21.TabIndex = 857
        Me.Label_Volume21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume19
        '
        Me.Label_Volume19.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume19.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume19.Location = New System.Drawing.Point(552, 468)
        Me.Label_Volume19.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume19.Name = "Label_Volume19"
        Me.Label_Volume19.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume19.TabIndex = 857
        Me.Label_Volume19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume17
        '
        Me.Label_Volume17.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume17.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume17.Location = New System.Drawing.Point(552, 416)
        Me.Label_Volume17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume17.Name = "Label_Volume17"
        Me.Label_Volume17.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume17.TabIndex = 857
        Me.Label_Volume17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume15
        '
        Me.Label_Volume15.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume15.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume15.Location = New System.Drawing.Point(552, 364)
        Me.Label_Volume15.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume15.Name = "Label_Volume15"
        Me.Label_Volume15.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume15.TabIndex = 857
        Me.Label_Volume15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Volume13
        '
        Me.Label_Volume13.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume13.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume13.Location = New System.Drawing.Point(552, 312)
        Me.Label_Volume13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume13.Name = "Label_Volume13"
        Me.Label_Volume13.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume13.TabIndex = 857
        Me.Label_Volume13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
    End Sub

End Class
