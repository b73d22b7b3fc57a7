Partial Class Method_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST11, 7, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST10, 7, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST9, 7, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST8, 7, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST7, 7, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST6, 7, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST5, 7, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST4, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST3, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST2, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST1, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT42, 5, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT49, 5, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT41, 5, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT48, 5, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT40, 5, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT47, 5, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT39, 5, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT46, 5, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT38, 5, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT45, 5, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT30, 5, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT44, 5, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT37, 5, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT43, 5, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT28, 5, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT35, 5, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT34, 5, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT33, 5, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT26, 5, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT36, 5, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT27, 5, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT13, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT32, 5, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT25, 5, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT11, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT31, 5, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT24, 5, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT23, 5, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT10, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT22, 5, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT21, 5, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT9, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT20, 5, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT17, 5, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT8, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT14, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP3, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT7, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT12, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP4, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT6, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT18, 5, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP5, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT5, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT49, 3, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT15, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT4, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT41, 3, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT3, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT19, 5, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT1, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT2, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT48, 3, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT33, 3, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT47, 3, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT16, 5, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT40, 3, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT46, 3, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT25, 3, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT44, 3, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT39, 3, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT45, 3, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT32, 3, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT43, 3, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT38, 3, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT42, 3, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT17, 3, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT37, 3, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT31, 3, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT36, 3, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT24, 3, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT35, 3, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT30, 3, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT34, 3, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT9, 3, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT29, 3, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT23, 3, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT28, 3, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT16, 3, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT27, 3, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT22, 3, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT26, 3, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT21, 3, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT15, 3, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT20, 3, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT8, 3, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT19, 3, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT14, 3, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT18, 3, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT13, 3, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT7, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT12, 3, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT1, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT11, 3, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT6, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT10, 3, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT4, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT3, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT2, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP6, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP8, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP7, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP9, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP10, 1, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP12, 1, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP13, 1, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP14, 1, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP15, 1, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP16, 1, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP17, 1, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP18, 1, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP19, 1, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP20, 1, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP21, 1, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP22, 1, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP23, 1, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP24, 1, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP25, 1, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP26, 1, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP27, 1, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP28, 1, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP29, 1, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP30, 1, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP31, 1, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP32, 1, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP33, 1, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP34, 1, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP35, 1, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP36, 1, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP37, 1, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP38, 1, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP49, 1, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP48, 1, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP47, 1, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP46, 1, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP45, 1, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP44, 1, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP43, 1, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP42, 1, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP41, 1, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP40, 1, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP39, 1, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT29, 5, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_PORT5, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N4, 9, 3)
        Me.TableLayoutPanel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(-5, 46)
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
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(292, 281)
        Me.TableLayoutPanel1.TabIndex = 663
        '
        'TextBox_DIST_N49
        '
        Me.TextBox_DIST_N49.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N49.Location = New System.Drawing.Point(211, 1248)
        Me.TextBox_DIST_N49.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N49.Name = "TextBox_DIST_N49"
        Me.TextBox_DIST_N49.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N49.TabIndex = 788
        Me.TextBox_DIST_N49.Text = "15.67"
        Me.TextBox_DIST_N49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N48
        '
        Me.TextBox_DIST_N48.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N48.Location = New System.Drawing.Point(211, 1222)
        Me.TextBox_DIST_N48.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N48.Name = "TextBox_DIST_N48"
        Me.TextBox_DIST_N48.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N48.TabIndex = 789
        Me.TextBox_DIST_N48.Text = "15.67"
        Me.TextBox_DIST_N48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N47
        '
        Me.TextBox_DIST_N47.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N47.Location = New System.Drawing.Point(211, 1196)
        Me.TextBox_DIST_N47.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N47.Name = "TextBox_DIST_N47"
        Me.TextBox_DIST_N47.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N47.TabIndex = 790
        Me.TextBox_DIST_N47.Text = "15.67"
        Me.TextBox_DIST_N47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N46
        '
        Me.TextBox_DIST_N46.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N46.Location = New System.Drawing.Point(211, 1170)
        Me.TextBox_DIST_N46.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N46.Name = "TextBox_DIST_N46"
        Me.TextBox_DIST_N46.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N46.TabIndex = 791
        Me.TextBox_DIST_N46.Text = "15.67"
        Me.TextBox_DIST_N46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N45
        '
        Me.TextBox_DIST_N45.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N45.Location = New System.Drawing.Point(211, 1144)
        Me.TextBox_DIST_N45.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N45.Name = "TextBox_DIST_N45"
        Me.TextBox_DIST_N45.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N45.TabIndex = 792
        Me.TextBox_DIST_N45.Text = "15.67"
        Me.TextBox_DIST_N45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N44
        '
        Me.TextBox_DIST_N44.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N44.Location = New System.Drawing.Point(211, 1118)
        Me.TextBox_DIST_N44.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N44.Name = "TextBox_DIST_N44"
        Me.TextBox_DIST_N44.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N44.TabIndex = 793
        Me.TextBox_DIST_N44.Text = "15.67"
        Me.TextBox_DIST_N44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N43
        '
        Me.TextBox_DIST_N43.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N43.Location = New System.Drawing.Point(211, 1092)
        Me.TextBox_DIST_N43.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N43.Name = "TextBox_DIST_N43"
        Me.TextBox_DIST_N43.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N43.TabIndex = 794
        Me.TextBox_DIST_N43.Text = "15.67"
        Me.TextBox_DIST_N43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N42
        '
        Me.TextBox_DIST_N42.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N42.Location = New System.Drawing.Point(211, 1066)
        Me.TextBox_DIST_N42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N42.Name = "TextBox_DIST_N42"
        Me.TextBox_DIST_N42.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N42.TabIndex = 795
        Me.TextBox_DIST_N42.Text = "15.67"
        Me.TextBox_DIST_N42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N41
        '
        Me.TextBox_DIST_N41.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N41.Location = New System.Drawing.Point(211, 1040)
        Me.TextBox_DIST_N41.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N41.Name = "TextBox_DIST_N41"
        Me.TextBox_DIST_N41.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N41.TabIndex = 796
        Me.TextBox_DIST_N41.Text = "15.67"
        Me.TextBox_DIST_N41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N40
        '
        Me.TextBox_DIST_N40.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N40.Location = New System.Drawing.Point(211, 1014)
        Me.TextBox_DIST_N40.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N40.Name = "TextBox_DIST_N40"
        Me.TextBox_DIST_N40.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N40.TabIndex = 788
        Me.TextBox_DIST_N40.Text = "15.67"
        Me.TextBox_DIST_N40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N39
        '
        Me.TextBox_DIST_N39.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N39.Location = New System.Drawing.Point(211, 988)
        Me.TextBox_DIST_N39.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N39.Name = "TextBox_DIST_N39"
        Me.TextBox_DIST_N39.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N39.TabIndex = 789
        Me.TextBox_DIST_N39.Text = "15.67"
        Me.TextBox_DIST_N39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N38
        '
        Me.TextBox_DIST_N38.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N38.Location = New System.Drawing.Point(211, 962)
        Me.TextBox_DIST_N38.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N38.Name = "TextBox_DIST_N38"
        Me.TextBox_DIST_N38.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N38.TabIndex = 790
        Me.TextBox_DIST_N38.Text = "15.67"
        Me.TextBox_DIST_N38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N37
        '
        Me.TextBox_DIST_N37.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N37.Location = New System.Drawing.Point(211, 936)
        Me.TextBox_DIST_N37.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N37.Name = "TextBox_DIST_N37"
        Me.TextBox_DIST_N37.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N37.TabIndex = 791
        Me.TextBox_DIST_N37.Text = "15.67"
        Me.TextBox_DIST_N37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N36
        '
        Me.TextBox_DIST_N36.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N36.Location = New System.Drawing.Point(211, 910)
        Me.TextBox_DIST_N36.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N36.Name = "TextBox_DIST_N36"
        Me.TextBox_DIST_N36.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N36.TabIndex = 792
        Me.TextBox_DIST_N36.Text = "15.67"
        Me.TextBox_DIST_N36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N35
        '
        Me.TextBox_DIST_N35.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N35.Location = New System.Drawing.Point(211, 884)
        Me.TextBox_DIST_N35.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N35.Name = "TextBox_DIST_N35"
        Me.TextBox_DIST_N35.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N35.TabIndex = 793
        Me.TextBox_DIST_N35.Text = "15.67"
        Me.TextBox_DIST_N35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N34
        '
        Me.TextBox_DIST_N34.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N34.Location = New System.Drawing.Point(211, 858)
        Me.TextBox_DIST_N34.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N34.Name = "TextBox_DIST_N34"
        Me.TextBox_DIST_N34.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N34.TabIndex = 794
        Me.TextBox_DIST_N34.Text = "15.67"
        Me.TextBox_DIST_N34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N33
        '
        Me.TextBox_DIST_N33.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N33.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N33.Location = New System.Drawing.Point(211, 832)
        Me.TextBox_DIST_N33.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N33.Name = "TextBox_DIST_N33"
        Me.TextBox_DIST_N33.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N33.TabIndex = 795
        Me.TextBox_DIST_N33.Text = "15.67"
        Me.TextBox_DIST_N33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N32
        '
        Me.TextBox_DIST_N32.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N32.Location = New System.Drawing.Point(211, 806)
        Me.TextBox_DIST_N32.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N32.Name = "TextBox_DIST_N32"
        Me.TextBox_DIST_N32.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N32.TabIndex = 788
        Me.TextBox_DIST_N32.Text = "15.67"
        Me.TextBox_DIST_N32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N31
        '
        Me.TextBox_DIST_N31.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N31.Location = New System.Drawing.Point(211, 780)
        Me.TextBox_DIST_N31.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N31.Name = "TextBox_DIST_N31"
        Me.TextBox_DIST_N31.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N31.TabIndex = 789
        Me.TextBox_DIST_N31.Text = "15.67"
        Me.TextBox_DIST_N31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N30
        '
        Me.TextBox_DIST_N30.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N30.Location = New System.Drawing.Point(211, 754)
        Me.TextBox_DIST_N30.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N30.Name = "TextBox_DIST_N30"
        Me.TextBox_DIST_N30.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N30.TabIndex = 790
        Me.TextBox_DIST_N30.Text = "15.67"
        Me.TextBox_DIST_N30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N29
        '
        Me.TextBox_DIST_N29.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N29.Location = New System.Drawing.Point(211, 728)
        Me.TextBox_DIST_N29.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N29.Name = "TextBox_DIST_N29"
        Me.TextBox_DIST_N29.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N29.TabIndex = 791
        Me.TextBox_DIST_N29.Text = "15.67"
        Me.TextBox_DIST_N29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N28
        '
        Me.TextBox_DIST_N28.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N28.Location = New System.Drawing.Point(211, 702)
        Me.TextBox_DIST_N28.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N28.Name = "TextBox_DIST_N28"
        Me.TextBox_DIST_N28.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N28.TabIndex = 792
        Me.TextBox_DIST_N28.Text = "15.67"
        Me.TextBox_DIST_N28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N27
        '
        Me.TextBox_DIST_N27.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N27.Location = New System.Drawing.Point(211, 676)
        Me.TextBox_DIST_N27.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N27.Name = "TextBox_DIST_N27"
        Me.TextBox_DIST_N27.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N27.TabIndex = 793
        Me.TextBox_DIST_N27.Text = "15.67"
        Me.TextBox_DIST_N27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N26
        '
        Me.TextBox_DIST_N26.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N26.Location = New System.Drawing.Point(211, 650)
        Me.TextBox_DIST_N26.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N26.Name = "TextBox_DIST_N26"
        Me.TextBox_DIST_N26.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N26.TabIndex = 794
        Me.TextBox_DIST_N26.Text = "15.67"
        Me.TextBox_DIST_N26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N25
        '
        Me.TextBox_DIST_N25.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N25.Location = New System.Drawing.Point(211, 624)
        Me.TextBox_DIST_N25.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N25.Name = "TextBox_DIST_N25"
        Me.TextBox_DIST_N25.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N25.TabIndex = 795
        Me.TextBox_DIST_N25.Text = "15.67"
        Me.TextBox_DIST_N25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N24
        '
        Me.TextBox_DIST_N24.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N24.Location = New System.Drawing.Point(211, 598)
        Me.TextBox_DIST_N24.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N24.Name = "TextBox_DIST_N24"
        Me.TextBox_DIST_N24.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N24.TabIndex = 796
        Me.TextBox_DIST_N24.Text = "15.67"
        Me.TextBox_DIST_N24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N23
        '
        Me.TextBox_DIST_N23.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N23.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N23.Location = New System.Drawing.Point(211, 572)
        Me.TextBox_DIST_N23.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N23.Name = "TextBox_DIST_N23"
        Me.TextBox_DIST_N23.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N23.TabIndex = 797
        Me.TextBox_DIST_N23.Text = "15.67"
        Me.TextBox_DIST_N23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N22
        '
        Me.TextBox_DIST_N22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N22.Location = New System.Drawing.Point(211, 546)
        Me.TextBox_DIST_N22.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N22.Name = "TextBox_DIST_N22"
        Me.TextBox_DIST_N22.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N22.TabIndex = 798
        Me.TextBox_DIST_N22.Text = "15.67"
        Me.TextBox_DIST_N22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N21
        '
        Me.TextBox_DIST_N21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N21.Location = New System.Drawing.Point(211, 520)
        Me.TextBox_DIST_N21.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N21.Name = "TextBox_DIST_N21"
        Me.TextBox_DIST_N21.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N21.TabIndex = 799
        Me.TextBox_DIST_N21.Text = "15.67"
        Me.TextBox_DIST_N21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N20
        '
        Me.TextBox_DIST_N20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N20.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N20.Location = New System.Drawing.Point(211, 494)
        Me.TextBox_DIST_N20.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N20.Name = "TextBox_DIST_N20"
        Me.TextBox_DIST_N20.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N20.TabIndex = 800
        Me.TextBox_DIST_N20.Text = "15.67"
        Me.TextBox_DIST_N20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N19
        '
        Me.TextBox_DIST_N19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N19.Location = New System.Drawing.Point(211, 468)
        Me.TextBox_DIST_N19.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N19.Name = "TextBox_DIST_N19"
        Me.TextBox_DIST_N19.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N19.TabIndex = 801
        Me.TextBox_DIST_N19.Text = "15.67"
        Me.TextBox_DIST_N19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N18
        '
        Me.TextBox_DIST_N18.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N18.Location = New System.Drawing.Point(211, 442)
        Me.TextBox_DIST_N18.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N18.Name = "TextBox_DIST_N18"
        Me.TextBox_DIST_N18.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N18.TabIndex = 802
        Me.TextBox_DIST_N18.Text = "15.67"
        Me.TextBox_DIST_N18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N17
        '
        Me.TextBox_DIST_N17.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N17.Location = New System.Drawing.Point(211, 416)
        Me.TextBox_DIST_N17.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N17.Name = "TextBox_DIST_N17"
        Me.TextBox_DIST_N17.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N17.TabIndex = 803
        Me.TextBox_DIST_N17.Text = "15.67"
        Me.TextBox_DIST_N17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N16
        '
        Me.TextBox_DIST_N16.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N16.Location = New System.Drawing.Point(211, 390)
        Me.TextBox_DIST_N16.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N16.Name = "TextBox_DIST_N16"
        Me.TextBox_DIST_N16.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N16.TabIndex = 804
        Me.TextBox_DIST_N16.Text = "15.67"
        Me.TextBox_DIST_N16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N15
        '
        Me.TextBox_DIST_N15.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N15.Location = New System.Drawing.Point(211, 364)
        Me.TextBox_DIST_N15.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N15.Name = "TextBox_DIST_N15"
        Me.TextBox_DIST_N15.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N15.TabIndex = 805
        Me.TextBox_DIST_N15.Text = "15.67"
        Me.TextBox_DIST_N15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N14
        '
        Me.TextBox_DIST_N14.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N14.Location = New System.Drawing.Point(211, 338)
        Me.TextBox_DIST_N14.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N14.Name = "TextBox_DIST_N14"
        Me.TextBox_DIST_N14.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N14.TabIndex = 806
        Me.TextBox_DIST_N14.Text = "99.999"
        Me.TextBox_DIST_N14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N13
        '
        Me.TextBox_DIST_N13.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N13.Location = New System.Drawing.Point(211, 312)
        Me.TextBox_DIST_N13.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N13.Name = "TextBox_DIST_N13"
        Me.TextBox_DIST_N13.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N13.TabIndex = 807
        Me.TextBox_DIST_N13.Text = " "
        Me.TextBox_DIST_N13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N12
        '
        Me.TextBox_DIST_N12.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N12.Location = New System.Drawing.Point(211, 286)
        Me.TextBox_DIST_N12.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N12.Name = "TextBox_DIST_N12"
        Me.TextBox_DIST_N12.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N12.TabIndex = 808
        Me.TextBox_DIST_N12.Text = " "
        Me.TextBox_DIST_N12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N11
        '
        Me.TextBox_DIST_N11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N11.Location = New System.Drawing.Point(211, 260)
        Me.TextBox_DIST_N11.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N11.Name = "TextBox_DIST_N11"
        Me.TextBox_DIST_N11.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N11.TabIndex = 809
        Me.TextBox_DIST_N11.Text = " "
        Me.TextBox_DIST_N11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N10
        '
        Me.TextBox_DIST_N10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N10.Location = New System.Drawing.Point(211, 234)
        Me.TextBox_DIST_N10.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N10.Name = "TextBox_DIST_N10"
        Me.TextBox_DIST_N10.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N10.TabIndex = 788
        Me.TextBox_DIST_N10.Text = " "
        Me.TextBox_DIST_N10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N9
        '
        Me.TextBox_DIST_N9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N9.Location = New System.Drawing.Point(211, 208)
        Me.TextBox_DIST_N9.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N9.Name = "TextBox_DIST_N9"
        Me.TextBox_DIST_N9.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N9.TabIndex = 789
        Me.TextBox_DIST_N9.Text = " "
        Me.TextBox_DIST_N9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N8
        '
        Me.TextBox_DIST_N8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N8.Location = New System.Drawing.Point(211, 182)
        Me.TextBox_DIST_N8.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N8.Name = "TextBox_DIST_N8"
        Me.TextBox_DIST_N8.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N8.TabIndex = 790
        Me.TextBox_DIST_N8.Text = " "
        Me.TextBox_DIST_N8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N7
        '
        Me.TextBox_DIST_N7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N7.Location = New System.Drawing.Point(211, 156)
        Me.TextBox_DIST_N7.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N7.Name = "TextBox_DIST_N7"
        Me.TextBox_DIST_N7.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N7.TabIndex = 791
        Me.TextBox_DIST_N7.Text = " "
        Me.TextBox_DIST_N7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N6
        '
        Me.TextBox_DIST_N6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DIST_N6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DIST_N6.Location = New System.Drawing.Point(211, 130)
        Me.TextBox_DIST_N6.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_DIST_N6.Name = "TextBox_DIST_N6"
        Me.TextBox_DIST_N6.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_DIST_N6.TabIndex = 792
        Me.TextBox_DIST_N6.Text = " "
        Me.TextBox_DIST_N6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DIST_N5
        '
        Me.TextBox_DIST_N5.BackColor = System.Drawing.SystemColors.Window
    End Sub

End Class
