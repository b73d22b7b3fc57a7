Partial Class Audit_Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'TextBox_Del_P_Ref12
        '
        Me.TextBox_Del_P_Ref12.Enabled = False
        Me.TextBox_Del_P_Ref12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref12.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref12.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref12.Name = "TextBox_Del_P_Ref12"
        Me.TextBox_Del_P_Ref12.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref12.TabIndex = 986
        Me.TextBox_Del_P_Ref12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max12
        '
        Me.Label_Del_P_Max12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max12.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max12.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max12.Name = "Label_Del_P_Max12"
        Me.Label_Del_P_Max12.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max12.TabIndex = 991
        Me.Label_Del_P_Max12.Text = " "
        Me.Label_Del_P_Max12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con12
        '
        Me.Label_Del_P_Con12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con12.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con12.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con12.Name = "Label_Del_P_Con12"
        Me.Label_Del_P_Con12.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con12.TabIndex = 988
        Me.Label_Del_P_Con12.Text = " "
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Teal
        Me.Label94.Location = New System.Drawing.Point(14, 5)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(55, 17)
        Me.Label94.TabIndex = 990
        Me.Label94.Text = "(-) Lo-"
        '
        'Label_Del_P_Result12
        '
        Me.Label_Del_P_Result12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result12.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result12.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result12.Name = "Label_Del_P_Result12"
        Me.Label_Del_P_Result12.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result12.TabIndex = 989
        Me.Label_Del_P_Result12.Text = "      -"
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.MistyRose
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.Label_Del_P_Min11)
        Me.Panel18.Controls.Add(Me.TextBox_Del_P_Ref11)
        Me.Panel18.Controls.Add(Me.Label_Del_P_Max11)
        Me.Panel18.Controls.Add(Me.Label_Del_P_Con11)
        Me.Panel18.Controls.Add(Me.Label100)
        Me.Panel18.Controls.Add(Me.Label_Del_P_Result11)
        Me.Panel18.Location = New System.Drawing.Point(5, 134)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(410, 29)
        Me.Panel18.TabIndex = 996
        '
        'Label_Del_P_Min11
        '
        Me.Label_Del_P_Min11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min11.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min11.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min11.Name = "Label_Del_P_Min11"
        Me.Label_Del_P_Min11.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min11.TabIndex = 992
        Me.Label_Del_P_Min11.Text = " "
        Me.Label_Del_P_Min11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref11
        '
        Me.TextBox_Del_P_Ref11.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref11.Enabled = False
        Me.TextBox_Del_P_Ref11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref11.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref11.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref11.Name = "TextBox_Del_P_Ref11"
        Me.TextBox_Del_P_Ref11.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref11.TabIndex = 986
        Me.TextBox_Del_P_Ref11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max11
        '
        Me.Label_Del_P_Max11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max11.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max11.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max11.Name = "Label_Del_P_Max11"
        Me.Label_Del_P_Max11.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max11.TabIndex = 991
        Me.Label_Del_P_Max11.Text = " "
        Me.Label_Del_P_Max11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con11
        '
        Me.Label_Del_P_Con11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con11.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con11.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con11.Name = "Label_Del_P_Con11"
        Me.Label_Del_P_Con11.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con11.TabIndex = 988
        Me.Label_Del_P_Con11.Text = " "
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Teal
        Me.Label100.Location = New System.Drawing.Point(14, 5)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(55, 17)
        Me.Label100.TabIndex = 990
        Me.Label100.Text = "(+) Hi-"
        '
        'Label_Del_P_Result11
        '
        Me.Label_Del_P_Result11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result11.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result11.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result11.Name = "Label_Del_P_Result11"
        Me.Label_Del_P_Result11.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result11.TabIndex = 989
        Me.Label_Del_P_Result11.Text = "      -"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.MistyRose
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.Label_Del_P_Min10)
        Me.Panel19.Controls.Add(Me.TextBox_Del_P_Ref10)
        Me.Panel19.Controls.Add(Me.Label_Del_P_Max10)
        Me.Panel19.Controls.Add(Me.Label_Del_P_Con10)
        Me.Panel19.Controls.Add(Me.Label105)
        Me.Panel19.Controls.Add(Me.Label_Del_P_Result10)
        Me.Panel19.Location = New System.Drawing.Point(5, 106)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(410, 29)
        Me.Panel19.TabIndex = 995
        '
        'Label_Del_P_Min10
        '
        Me.Label_Del_P_Min10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min10.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min10.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min10.Name = "Label_Del_P_Min10"
        Me.Label_Del_P_Min10.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min10.TabIndex = 992
        Me.Label_Del_P_Min10.Text = " "
        Me.Label_Del_P_Min10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref10
        '
        Me.TextBox_Del_P_Ref10.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref10.Enabled = False
        Me.TextBox_Del_P_Ref10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref10.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref10.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref10.Name = "TextBox_Del_P_Ref10"
        Me.TextBox_Del_P_Ref10.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref10.TabIndex = 986
        Me.TextBox_Del_P_Ref10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max10
        '
        Me.Label_Del_P_Max10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max10.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max10.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max10.Name = "Label_Del_P_Max10"
        Me.Label_Del_P_Max10.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max10.TabIndex = 991
        Me.Label_Del_P_Max10.Text = " "
        Me.Label_Del_P_Max10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con10
        '
        Me.Label_Del_P_Con10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con10.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con10.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con10.Name = "Label_Del_P_Con10"
        Me.Label_Del_P_Con10.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con10.TabIndex = 988
        Me.Label_Del_P_Con10.Text = " "
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Teal
        Me.Label105.Location = New System.Drawing.Point(14, 5)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(65, 17)
        Me.Label105.TabIndex = 990
        Me.Label105.Text = "(+) Mid-"
        '
        'Label_Del_P_Result10
        '
        Me.Label_Del_P_Result10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result10.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result10.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result10.Name = "Label_Del_P_Result10"
        Me.Label_Del_P_Result10.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result10.TabIndex = 989
        Me.Label_Del_P_Result10.Text = "      -"
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.MistyRose
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.Label_Del_P_Min9)
        Me.Panel20.Controls.Add(Me.TextBox_Del_P_Ref9)
        Me.Panel20.Controls.Add(Me.Label_Del_P_Max9)
        Me.Panel20.Controls.Add(Me.Label_Del_P_Con9)
        Me.Panel20.Controls.Add(Me.Label112)
        Me.Panel20.Controls.Add(Me.Label_Del_P_Result9)
        Me.Panel20.Location = New System.Drawing.Point(5, 78)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(410, 29)
        Me.Panel20.TabIndex = 994
        '
        'Label_Del_P_Min9
        '
        Me.Label_Del_P_Min9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min9.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min9.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min9.Name = "Label_Del_P_Min9"
        Me.Label_Del_P_Min9.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min9.TabIndex = 992
        Me.Label_Del_P_Min9.Text = " "
        Me.Label_Del_P_Min9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref9
        '
        Me.TextBox_Del_P_Ref9.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref9.Enabled = False
        Me.TextBox_Del_P_Ref9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref9.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref9.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref9.Name = "TextBox_Del_P_Ref9"
        Me.TextBox_Del_P_Ref9.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref9.TabIndex = 986
        Me.TextBox_Del_P_Ref9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max9
        '
        Me.Label_Del_P_Max9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max9.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max9.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max9.Name = "Label_Del_P_Max9"
        Me.Label_Del_P_Max9.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max9.TabIndex = 991
        Me.Label_Del_P_Max9.Text = " "
        Me.Label_Del_P_Max9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con9
        '
        Me.Label_Del_P_Con9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con9.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con9.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con9.Name = "Label_Del_P_Con9"
        Me.Label_Del_P_Con9.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con9.TabIndex = 988
        Me.Label_Del_P_Con9.Text = " "
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Teal
        Me.Label112.Location = New System.Drawing.Point(14, 5)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(58, 17)
        Me.Label112.TabIndex = 990
        Me.Label112.Text = "(+) Lo-"
        '
        'Label_Del_P_Result9
        '
        Me.Label_Del_P_Result9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result9.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result9.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result9.Name = "Label_Del_P_Result9"
        Me.Label_Del_P_Result9.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result9.TabIndex = 989
        Me.Label_Del_P_Result9.Text = "      -"
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.BackColor = System.Drawing.Color.Transparent
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label114.Location = New System.Drawing.Point(6, 9)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(71, 22)
        Me.Label114.TabIndex = 141
        Me.Label114.Text = "Delta-P"
        '
        'Panel_DGM_B
        '
        Me.Panel_DGM_B.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel_DGM_B.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_DGM_B.Controls.Add(Me.Panel9)
        Me.Panel_DGM_B.Controls.Add(Me.Panel7)
        Me.Panel_DGM_B.Controls.Add(Me.Panel8)
        Me.Panel_DGM_B.Controls.Add(Me.RadioButton_DGM_Use_English)
        Me.Panel_DGM_B.Controls.Add(Me.Label37)
        Me.Panel_DGM_B.Controls.Add(Me.Label22)
        Me.Panel_DGM_B.Controls.Add(Me.RadioButton_DGM_Use_Metric)
        Me.Panel_DGM_B.Controls.Add(Me.PictureBox_DGM)
        Me.Panel_DGM_B.Controls.Add(Me.Label18)
        Me.Panel_DGM_B.Controls.Add(Me.RadioButton_Using_DGM)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM_ID)
        Me.Panel_DGM_B.Controls.Add(Me.CheckBox_Use_Chiller)
        Me.Panel_DGM_B.Controls.Add(Me.Label139)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM_End_B)
        Me.Panel_DGM_B.Controls.Add(Me.Label21)
        Me.Panel_DGM_B.Controls.Add(Me.TextBox_DGM_Variation)
        Me.Panel_DGM_B.Controls.Add(Me.Label24)
        Me.Panel_DGM_B.Controls.Add(Me.Label20)
        Me.Panel_DGM_B.Controls.Add(Me.Label134)
        Me.Panel_DGM_B.Controls.Add(Me.Label_DGM)
        Me.Panel_DGM_B.Location = New System.Drawing.Point(2, 504)
        Me.Panel_DGM_B.Name = "Panel_DGM_B"
        Me.Panel_DGM_B.Size = New System.Drawing.Size(802, 402)
        Me.Panel_DGM_B.TabIndex = 1018
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.SkyBlue
        Me.Panel9.Controls.Add(Me.Label38)
        Me.Panel9.Controls.Add(Me.Label_DGM_Temp_3)
        Me.Panel9.Controls.Add(Me.Label13)
        Me.Panel9.Controls.Add(Me.Label_WTM_Total3)
        Me.Panel9.Controls.Add(Me.TextBox_WTM_Gamma3)
        Me.Panel9.Controls.Add(Me.Label_Encoder3)
        Me.Panel9.Controls.Add(Me.TextBox_Vol2Test3)
        Me.Panel9.Controls.Add(Me.Label_DGM_Result3)
        Me.Panel9.Controls.Add(Me.Label70)
        Me.Panel9.Controls.Add(Me.Label_Diff3)
        Me.Panel9.Controls.Add(Me.Panel6)
        Me.Panel9.Controls.Add(Me.Label_WTM_TC_Avg3)
        Me.Panel9.Controls.Add(Me.TextBox_TC_End3)
        Me.Panel9.Controls.Add(Me.Label73)
        Me.Panel9.Controls.Add(Me.TextBox_WTM_End3)
        Me.Panel9.Controls.Add(Me.Label74)
        Me.Panel9.Controls.Add(Me.Label_Audit_Gamma3)
        Me.Panel9.Controls.Add(Me.TextBox_TC_Start3)
        Me.Panel9.Controls.Add(Me.Label76)
        Me.Panel9.Controls.Add(Me.Label77)
        Me.Panel9.Controls.Add(Me.Label_DGM_Gamma3)
        Me.Panel9.Controls.Add(Me.TextBox_WTM_Start3)
        Me.Panel9.Controls.Add(Me.Label79)
        Me.Panel9.Controls.Add(Me.Label80)
        Me.Panel9.Controls.Add(Me.Label81)
        Me.Panel9.Location = New System.Drawing.Point(0, 295)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(800, 105)
        Me.Panel9.TabIndex = 1328
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(30, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 17)
        Me.Label38.TabIndex = 1303
        Me.Label38.Text = "3 of 3"
        '
        'Label_DGM_Temp_3
        '
        Me.Label_DGM_Temp_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_3.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_3.Location = New System.Drawing.Point(727, 50)
        Me.Label_DGM_Temp_3.Name = "Label_DGM_Temp_3"
        Me.Label_DGM_Temp_3.Size = New System.Drawing.Size(48, 23)
        Me.Label_DGM_Temp_3.TabIndex = 1321
        Me.Label_DGM_Temp_3.Text = "30"
        Me.Label_DGM_Temp_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label13.Location = New System.Drawing.Point(590, 53)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(141, 16)
        Me.Label13.TabIndex = 1320
        Me.Label13.Text = "DGM Temp.(°F):"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Total3
        '
        Me.Label_WTM_Total3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total3.Location = New System.Drawing.Point(703, 7)
        Me.Label_WTM_Total3.Name = "Label_WTM_Total3"
        Me.Label_WTM_Total3.Size = New System.Drawing.Size(73, 23)
        Me.Label_WTM_Total3.TabIndex = 1325
        Me.Label_WTM_Total3.Text = "0"
        Me.Label_WTM_Total3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Gamma3
        '
        Me.TextBox_WTM_Gamma3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma3.Location = New System.Drawing.Point(222, 8)
        Me.TextBox_WTM_Gamma3.Name = "TextBox_WTM_Gamma3"
        Me.TextBox_WTM_Gamma3.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_WTM_Gamma3.TabIndex = 1305
        Me.TextBox_WTM_Gamma3.Text = "1"
        '
        'Label_Encoder3
        '
        Me.Label_Encoder3.AutoSize = True
        Me.Label_Encoder3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder3.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder3.Location = New System.Drawing.Point(471, 54)
        Me.Label_Encoder3.Name = "Label_Encoder3"
        Me.Label_Encoder3.Size = New System.Drawing.Size(31, 17)
        Me.Label_Encoder3.TabIndex = 1314
        Me.Label_Encoder3.Text = "0.0"
        Me.Label_Encoder3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Vol2Test3
        '
        Me.TextBox_Vol2Test3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Vol2Test3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test3.Location = New System.Drawing.Point(222, 51)
        Me.TextBox_Vol2Test3.Name = "TextBox_Vol2Test3"
        Me.TextBox_Vol2Test3.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_Vol2Test3.TabIndex = 1306
        Me.TextBox_Vol2Test3.Text = "1"
        '
        'Label_DGM_Result3
        '
        Me.Label_DGM_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result3.Location = New System.Drawing.Point(708, 79)
        Me.Label_DGM_Result3.Name = "Label_DGM_Result3"
        Me.Label_DGM_Result3.Size = New System.Drawing.Size(69, 17)
        Me.Label_DGM_Result3.TabIndex = 1324
        Me.Label_DGM_Result3.Text = "Passed"
        Me.Label_DGM_Result3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Transparent
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label70.Location = New System.Drawing.Point(81, 10)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(140, 17)
        Me.Label70.TabIndex = 1317
        Me.Label70.Text = "*RFD (Gamma):"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Diff3
        '
        Me.Label_Diff3.AutoSize = True
        Me.Label_Diff3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Diff3.Location = New System.Drawing.Point(620, 79)
        Me.Label_Diff3.Name = "Label_Diff3"
        Me.Label_Diff3.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff3.TabIndex = 1323
        Me.Label_Diff3.Text = "-?-"
        Me.Label_Diff3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Purple
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Location = New System.Drawing.Point(191, 77)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(418, 1)
        Me.Panel6.TabIndex = 1319
        '
        'Label_WTM_TC_Avg3
        '
        Me.Label_WTM_TC_Avg3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg3.Location = New System.Drawing.Point(727, 30)
        Me.Label_WTM_TC_Avg3.Name = "Label_WTM_TC_Avg3"
        Me.Label_WTM_TC_Avg3.Size = New System.Drawing.Size(48, 23)
        Me.Label_WTM_TC_Avg3.TabIndex = 1315
        Me.Label_WTM_TC_Avg3.Text = "0"
        Me.Label_WTM_TC_Avg3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_End3
        '
        Me.TextBox_TC_End3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_End3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End3.Location = New System.Drawing.Point(607, 30)
        Me.TextBox_TC_End3.Name = "TextBox_TC_End3"
        Me.TextBox_TC_End3.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_End3.TabIndex = 1312
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label73.Location = New System.Drawing.Point(577, 80)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(38, 17)
        Me.Label73.TabIndex = 1322
        Me.Label73.Text = "Diff:"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_End3
        '
        Me.TextBox_WTM_End3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_End3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End3.Location = New System.Drawing.Point(607, 7)
        Me.TextBox_WTM_End3.Name = "TextBox_WTM_End3"
        Me.TextBox_WTM_End3.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End3.TabIndex = 1311
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Transparent
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label74.Location = New System.Drawing.Point(303, 53)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(170, 16)
        Me.Label74.TabIndex = 1313
        Me.Label74.Text = "Console Volume (m3):"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Audit_Gamma3
        '
        Me.Label_Audit_Gamma3.AutoSize = True
        Me.Label_Audit_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit_Gamma3.Location = New System.Drawing.Point(471, 80)
        Me.Label_Audit_Gamma3.Name = "Label_Audit_Gamma3"
        Me.Label_Audit_Gamma3.Size = New System.Drawing.Size(76, 17)
        Me.Label_Audit_Gamma3.TabIndex = 1318
        Me.Label_Audit_Gamma3.Text = "1.123456"
        Me.Label_Audit_Gamma3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TC_Start3
        '
        Me.TextBox_TC_Start3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_Start3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start3.Location = New System.Drawing.Point(472, 30)
        Me.TextBox_TC_Start3.Name = "TextBox_TC_Start3"
        Me.TextBox_TC_Start3.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_Start3.TabIndex = 1309
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label76.Location = New System.Drawing.Point(364, 80)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(109, 17)
        Me.Label76.TabIndex = 1316
        Me.Label76.Text = "Audit Gamma:"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label77.Location = New System.Drawing.Point(316, 30)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(156, 18)
        Me.Label77.TabIndex = 1310
        Me.Label77.Text = "*RFD Temp. (°F):"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma3
        '
        Me.Label_DGM_Gamma3.AutoSize = True
        Me.Label_DGM_Gamma3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Gamma3.Location = New System.Drawing.Point(219, 80)
        Me.Label_DGM_Gamma3.Name = "Label_DGM_Gamma3"
        Me.Label_DGM_Gamma3.Size = New System.Drawing.Size(76, 17)
        Me.Label_DGM_Gamma3.TabIndex = 1302
        Me.Label_DGM_Gamma3.Text = "1.123456"
        Me.Label_DGM_Gamma3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_WTM_Start3
        '
        Me.TextBox_WTM_Start3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Start3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start3.Location = New System.Drawing.Point(472, 7)
        Me.TextBox_WTM_Start3.Name = "TextBox_WTM_Start3"
        Me.TextBox_WTM_Start3.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start3.TabIndex = 1308
        Me.TextBox_WTM_Start3.Text = "0"
        '
        'Label79
        '
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Black
        Me.Label79.Location = New System.Drawing.Point(81, 53)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(140, 17)
        Me.Label79.TabIndex = 1303
        Me.Label79.Text = "Vol. To Test (CF):"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Transparent
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label80.Location = New System.Drawing.Point(316, 7)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(154, 18)
        Me.Label80.TabIndex = 1307
        Me.Label80.Text = "*RFD Vol. (CF):"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label81.Location = New System.Drawing.Point(76, 80)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(146, 17)
        Me.Label81.TabIndex = 1304
        Me.Label81.Text = "Calibrated Gamma:"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.PowderBlue
        Me.Panel7.Controls.Add(Me.Label25)
        Me.Panel7.Controls.Add(Me.Label_DGM_Temp_2)
        Me.Panel7.Controls.Add(Me.Label8)
        Me.Panel7.Controls.Add(Me.Label_WTM_Total2)
        Me.Panel7.Controls.Add(Me.TextBox_WTM_Gamma2)
        Me.Panel7.Controls.Add(Me.Label_Encoder2)
        Me.Panel7.Controls.Add(Me.TextBox_Vol2Test2)
        Me.Panel7.Controls.Add(Me.Label_DGM_Result2)
        Me.Panel7.Controls.Add(Me.Label41)
        Me.Panel7.Controls.Add(Me.Label_Diff2)
        Me.Panel7.Controls.Add(Me.Panel5)
        Me.Panel7.Controls.Add(Me.Label_WTM_TC_Avg2)
        Me.Panel7.Controls.Add(Me.TextBox_TC_End2)
        Me.Panel7.Controls.Add(Me.Label46)
        Me.Panel7.Controls.Add(Me.TextBox_WTM_End2)
        Me.Panel7.Controls.Add(Me.Label49)
        Me.Panel7.Controls.Add(Me.Label_Audit_Gamma2)
        Me.Panel7.Controls.Add(Me.TextBox_TC_Start2)
        Me.Panel7.Controls.Add(Me.Label52)
        Me.Panel7.Controls.Add(Me.Label53)
        Me.Panel7.Controls.Add(Me.Label_DGM_Gamma2)
        Me.Panel7.Controls.Add(Me.TextBox_WTM_Start2)
        Me.Panel7.Controls.Add(Me.Label59)
        Me.Panel7.Controls.Add(Me.Label64)
        Me.Panel7.Controls.Add(Me.Label65)
        Me.Panel7.Location = New System.Drawing.Point(0, 188)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(800, 105)
        Me.Panel7.TabIndex = 1326
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(30, 12)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(50, 17)
        Me.Label25.TabIndex = 1302
        Me.Label25.Text = "2 of 3"
        '
        'Label_DGM_Temp_2
        '
        Me.Label_DGM_Temp_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Temp_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Temp_2.ForeColor = System.Drawing.Color.Black
        Me.Label_DGM_Temp_2.Location = New System.Drawing.Point(729, 51)
        Me.Label_DGM_Temp_2.Name = "Label_DGM_Temp_2"
        Me.Label_DGM_Temp_2.Size = New System.Drawing.Size(48, 23)
        Me.Label_DGM_Temp_2.TabIndex = 1297
        Me.Label_DGM_Temp_2.Text = "30"
        Me.Label_DGM_Temp_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label8.Location = New System.Drawing.Point(592, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(141, 16)
        Me.Label8.TabIndex = 1296
        Me.Label8.Text = "DGM Temp.(°F):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_WTM_Total2
        '
        Me.Label_WTM_Total2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_Total2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_Total2.Location = New System.Drawing.Point(705, 8)
        Me.Label_WTM_Total2.Name = "Label_WTM_Total2"
        Me.Label_WTM_Total2.Size = New System.Drawing.Size(73, 23)
        Me.Label_WTM_Total2.TabIndex = 1301
        Me.Label_WTM_Total2.Text = "0"
        Me.Label_WTM_Total2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_Gamma2
        '
        Me.TextBox_WTM_Gamma2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Gamma2.Location = New System.Drawing.Point(224, 9)
        Me.TextBox_WTM_Gamma2.Name = "TextBox_WTM_Gamma2"
        Me.TextBox_WTM_Gamma2.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_WTM_Gamma2.TabIndex = 1279
        Me.TextBox_WTM_Gamma2.Text = "1"
        '
        'Label_Encoder2
        '
        Me.Label_Encoder2.AutoSize = True
        Me.Label_Encoder2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Encoder2.ForeColor = System.Drawing.Color.Black
        Me.Label_Encoder2.Location = New System.Drawing.Point(473, 55)
        Me.Label_Encoder2.Name = "Label_Encoder2"
        Me.Label_Encoder2.Size = New System.Drawing.Size(31, 17)
        Me.Label_Encoder2.TabIndex = 1290
        Me.Label_Encoder2.Text = "0.0"
        Me.Label_Encoder2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Vol2Test2
        '
        Me.TextBox_Vol2Test2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Vol2Test2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol2Test2.Location = New System.Drawing.Point(224, 52)
        Me.TextBox_Vol2Test2.Name = "TextBox_Vol2Test2"
        Me.TextBox_Vol2Test2.Size = New System.Drawing.Size(68, 23)
        Me.TextBox_Vol2Test2.TabIndex = 1280
        Me.TextBox_Vol2Test2.Text = "1"
        '
        'Label_DGM_Result2
        '
        Me.Label_DGM_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_DGM_Result2.Location = New System.Drawing.Point(710, 80)
        Me.Label_DGM_Result2.Name = "Label_DGM_Result2"
        Me.Label_DGM_Result2.Size = New System.Drawing.Size(69, 17)
        Me.Label_DGM_Result2.TabIndex = 1300
        Me.Label_DGM_Result2.Text = "Passed"
        Me.Label_DGM_Result2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label41.Location = New System.Drawing.Point(83, 11)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(140, 17)
        Me.Label41.TabIndex = 1293
        Me.Label41.Text = "*RFD (Gamma):"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Diff2
        '
        Me.Label_Diff2.AutoSize = True
        Me.Label_Diff2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Diff2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Diff2.Location = New System.Drawing.Point(622, 80)
        Me.Label_Diff2.Name = "Label_Diff2"
        Me.Label_Diff2.Size = New System.Drawing.Size(29, 17)
        Me.Label_Diff2.TabIndex = 1299
        Me.Label_Diff2.Text = "-?-"
        Me.Label_Diff2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Purple
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Location = New System.Drawing.Point(193, 78)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(418, 1)
        Me.Panel5.TabIndex = 1295
        '
        'Label_WTM_TC_Avg2
        '
        Me.Label_WTM_TC_Avg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_WTM_TC_Avg2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_WTM_TC_Avg2.Location = New System.Drawing.Point(729, 31)
        Me.Label_WTM_TC_Avg2.Name = "Label_WTM_TC_Avg2"
        Me.Label_WTM_TC_Avg2.Size = New System.Drawing.Size(48, 23)
        Me.Label_WTM_TC_Avg2.TabIndex = 1291
        Me.Label_WTM_TC_Avg2.Text = "0"
        Me.Label_WTM_TC_Avg2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_End2
        '
        Me.TextBox_TC_End2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_End2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_End2.Location = New System.Drawing.Point(609, 31)
        Me.TextBox_TC_End2.Name = "TextBox_TC_End2"
        Me.TextBox_TC_End2.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_End2.TabIndex = 1286
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label46.Location = New System.Drawing.Point(579, 81)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 17)
        Me.Label46.TabIndex = 1298
        Me.Label46.Text = "Diff:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_WTM_End2
        '
        Me.TextBox_WTM_End2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_End2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_End2.Location = New System.Drawing.Point(609, 8)
        Me.TextBox_WTM_End2.Name = "TextBox_WTM_End2"
        Me.TextBox_WTM_End2.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_End2.TabIndex = 1285
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label49.Location = New System.Drawing.Point(305, 54)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(170, 16)
        Me.Label49.TabIndex = 1287
        Me.Label49.Text = "Console Volume (m3):"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Audit_Gamma2
        '
        Me.Label_Audit_Gamma2.AutoSize = True
        Me.Label_Audit_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Audit_Gamma2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Audit_Gamma2.Location = New System.Drawing.Point(473, 81)
        Me.Label_Audit_Gamma2.Name = "Label_Audit_Gamma2"
        Me.Label_Audit_Gamma2.Size = New System.Drawing.Size(76, 17)
        Me.Label_Audit_Gamma2.TabIndex = 1294
        Me.Label_Audit_Gamma2.Text = "1.123456"
        Me.Label_Audit_Gamma2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TC_Start2
        '
        Me.TextBox_TC_Start2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_TC_Start2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Start2.Location = New System.Drawing.Point(474, 31)
        Me.TextBox_TC_Start2.Name = "TextBox_TC_Start2"
        Me.TextBox_TC_Start2.Size = New System.Drawing.Size(48, 23)
        Me.TextBox_TC_Start2.TabIndex = 1283
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label52.Location = New System.Drawing.Point(366, 81)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(109, 17)
        Me.Label52.TabIndex = 1292
        Me.Label52.Text = "Audit Gamma:"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label53.Location = New System.Drawing.Point(318, 31)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(156, 18)
        Me.Label53.TabIndex = 1284
        Me.Label53.Text = "*RFD Temp. (°F):"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Gamma2
        '
        Me.Label_DGM_Gamma2.AutoSize = True
        Me.Label_DGM_Gamma2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Gamma2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_DGM_Gamma2.Location = New System.Drawing.Point(221, 81)
        Me.Label_DGM_Gamma2.Name = "Label_DGM_Gamma2"
        Me.Label_DGM_Gamma2.Size = New System.Drawing.Size(76, 17)
        Me.Label_DGM_Gamma2.TabIndex = 1276
        Me.Label_DGM_Gamma2.Text = "1.123456"
        Me.Label_DGM_Gamma2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_WTM_Start2
        '
        Me.TextBox_WTM_Start2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_WTM_Start2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_WTM_Start2.Location = New System.Drawing.Point(474, 8)
        Me.TextBox_WTM_Start2.Name = "TextBox_WTM_Start2"
        Me.TextBox_WTM_Start2.Size = New System.Drawing.Size(73, 23)
        Me.TextBox_WTM_Start2.TabIndex = 1282

    End Sub

End Class
