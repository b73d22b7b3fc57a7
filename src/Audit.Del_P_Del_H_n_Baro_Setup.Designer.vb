Partial Class Audit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label26)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Result4)
        Me.Panel_Del_P_Row4.Location = New System.Drawing.Point(7, 168)
        Me.Panel_Del_P_Row4.Name = "Panel_Del_P_Row4"
        Me.Panel_Del_P_Row4.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row4.TabIndex = 996
        '
        'Button_Del_P4
        '
        Me.Button_Del_P4.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P4.Name = "Button_Del_P4"
        Me.Button_Del_P4.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P4.TabIndex = 987
        Me.Button_Del_P4.Text = "Accept"
        Me.Button_Del_P4.UseVisualStyleBackColor = True
        Me.Button_Del_P4.Visible = False
        '
        'Label_Del_P_Min4
        '
        Me.Label_Del_P_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min4.Location = New System.Drawing.Point(250, 5)
        Me.Label_Del_P_Min4.Name = "Label_Del_P_Min4"
        Me.Label_Del_P_Min4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min4.TabIndex = 992
        Me.Label_Del_P_Min4.Text = " "
        Me.Label_Del_P_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref4
        '
        Me.TextBox_Del_P_Ref4.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref4.Enabled = False
        Me.TextBox_Del_P_Ref4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref4.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref4.Name = "TextBox_Del_P_Ref4"
        Me.TextBox_Del_P_Ref4.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref4.TabIndex = 986
        Me.TextBox_Del_P_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max4
        '
        Me.Label_Del_P_Max4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max4.Location = New System.Drawing.Point(123, 5)
        Me.Label_Del_P_Max4.Name = "Label_Del_P_Max4"
        Me.Label_Del_P_Max4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max4.TabIndex = 991
        Me.Label_Del_P_Max4.Text = " "
        Me.Label_Del_P_Max4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con4
        '
        Me.Label_Del_P_Con4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con4.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con4.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con4.Name = "Label_Del_P_Con4"
        Me.Label_Del_P_Con4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con4.TabIndex = 988
        Me.Label_Del_P_Con4.Text = " "
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Teal
        Me.Label26.Location = New System.Drawing.Point(3, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 17)
        Me.Label26.TabIndex = 990
        Me.Label26.Text = "(+) Hi+"
        '
        'Label_Del_P_Result4
        '
        Me.Label_Del_P_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result4.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result4.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result4.Name = "Label_Del_P_Result4"
        Me.Label_Del_P_Result4.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result4.TabIndex = 989
        Me.Label_Del_P_Result4.Text = "      -"
        '
        'Panel_Del_P_Row3
        '
        Me.Panel_Del_P_Row3.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row3.Controls.Add(Me.Button_Del_P3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Min3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.TextBox_Del_P_Ref3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Max3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Con3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label34)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Result3)
        Me.Panel_Del_P_Row3.Location = New System.Drawing.Point(7, 140)
        Me.Panel_Del_P_Row3.Name = "Panel_Del_P_Row3"
        Me.Panel_Del_P_Row3.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row3.TabIndex = 995
        '
        'Button_Del_P3
        '
        Me.Button_Del_P3.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P3.Name = "Button_Del_P3"
        Me.Button_Del_P3.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P3.TabIndex = 987
        Me.Button_Del_P3.Text = "Accept"
        Me.Button_Del_P3.UseVisualStyleBackColor = True
        Me.Button_Del_P3.Visible = False
        '
        'Label_Del_P_Min3
        '
        Me.Label_Del_P_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min3.Location = New System.Drawing.Point(250, 5)
        Me.Label_Del_P_Min3.Name = "Label_Del_P_Min3"
        Me.Label_Del_P_Min3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min3.TabIndex = 992
        Me.Label_Del_P_Min3.Text = " "
        Me.Label_Del_P_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref3
        '
        Me.TextBox_Del_P_Ref3.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref3.Enabled = False
        Me.TextBox_Del_P_Ref3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref3.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref3.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref3.Name = "TextBox_Del_P_Ref3"
        Me.TextBox_Del_P_Ref3.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref3.TabIndex = 986
        Me.TextBox_Del_P_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max3
        '
        Me.Label_Del_P_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max3.Location = New System.Drawing.Point(123, 5)
        Me.Label_Del_P_Max3.Name = "Label_Del_P_Max3"
        Me.Label_Del_P_Max3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max3.TabIndex = 991
        Me.Label_Del_P_Max3.Text = " "
        Me.Label_Del_P_Max3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con3
        '
        Me.Label_Del_P_Con3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con3.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con3.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con3.Name = "Label_Del_P_Con3"
        Me.Label_Del_P_Con3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con3.TabIndex = 988
        Me.Label_Del_P_Con3.Text = " "
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Teal
        Me.Label34.Location = New System.Drawing.Point(3, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(68, 17)
        Me.Label34.TabIndex = 990
        Me.Label34.Text = "(+) Mid+"
        '
        'Label_Del_P_Result3
        '
        Me.Label_Del_P_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result3.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result3.Name = "Label_Del_P_Result3"
        Me.Label_Del_P_Result3.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result3.TabIndex = 989
        Me.Label_Del_P_Result3.Text = "      -"
        '
        'Panel_Del_P_Row2
        '
        Me.Panel_Del_P_Row2.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row2.Controls.Add(Me.Button_Del_P2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Min2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.TextBox_Del_P_Ref2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Max2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Con2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label17)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Result2)
        Me.Panel_Del_P_Row2.Location = New System.Drawing.Point(7, 112)
        Me.Panel_Del_P_Row2.Name = "Panel_Del_P_Row2"
        Me.Panel_Del_P_Row2.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row2.TabIndex = 994
        '
        'Button_Del_P2
        '
        Me.Button_Del_P2.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P2.Name = "Button_Del_P2"
        Me.Button_Del_P2.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P2.TabIndex = 987
        Me.Button_Del_P2.Text = "Accept"
        Me.Button_Del_P2.UseVisualStyleBackColor = True
        Me.Button_Del_P2.Visible = False
        '
        'Label_Del_P_Min2
        '
        Me.Label_Del_P_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min2.Location = New System.Drawing.Point(250, 5)
        Me.Label_Del_P_Min2.Name = "Label_Del_P_Min2"
        Me.Label_Del_P_Min2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min2.TabIndex = 992
        Me.Label_Del_P_Min2.Text = " "
        Me.Label_Del_P_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref2
        '
        Me.TextBox_Del_P_Ref2.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref2.Enabled = False
        Me.TextBox_Del_P_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref2.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref2.Name = "TextBox_Del_P_Ref2"
        Me.TextBox_Del_P_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref2.TabIndex = 986
        Me.TextBox_Del_P_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max2
        '
        Me.Label_Del_P_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max2.Location = New System.Drawing.Point(123, 5)
        Me.Label_Del_P_Max2.Name = "Label_Del_P_Max2"
        Me.Label_Del_P_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max2.TabIndex = 991
        Me.Label_Del_P_Max2.Text = " "
        Me.Label_Del_P_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con2
        '
        Me.Label_Del_P_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con2.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con2.Name = "Label_Del_P_Con2"
        Me.Label_Del_P_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con2.TabIndex = 988
        Me.Label_Del_P_Con2.Text = " "
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Teal
        Me.Label17.Location = New System.Drawing.Point(3, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 17)
        Me.Label17.TabIndex = 990
        Me.Label17.Text = "(+) Lo+"
        '
        'Label_Del_P_Result2
        '
        Me.Label_Del_P_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result2.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result2.Name = "Label_Del_P_Result2"
        Me.Label_Del_P_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result2.TabIndex = 989
        Me.Label_Del_P_Result2.Text = "      -"
        '
        'Label_Delta_P
        '
        Me.Label_Delta_P.AutoSize = True
        Me.Label_Delta_P.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_P.Location = New System.Drawing.Point(4, 4)
        Me.Label_Delta_P.Name = "Label_Delta_P"
        Me.Label_Delta_P.Size = New System.Drawing.Size(71, 22)
        Me.Label_Delta_P.TabIndex = 141
        Me.Label_Delta_P.Text = "Delta-P"
        '
        'Panel_Del_H
        '
        Me.Panel_Del_H.BackColor = System.Drawing.Color.LightCyan
        Me.Panel_Del_H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H.Controls.Add(Me.Panel17)
        Me.Panel_Del_H.Controls.Add(Me.Label47)
        Me.Panel_Del_H.Controls.Add(Me.CheckBox_Dis_From_Orifice_Neg)
        Me.Panel_Del_H.Controls.Add(Me.Label46)
        Me.Panel_Del_H.Controls.Add(Me.Label38)
        Me.Panel_Del_H.Controls.Add(Me.Label40)
        Me.Panel_Del_H.Controls.Add(Me.Label41)
        Me.Panel_Del_H.Controls.Add(Me.Label43)
        Me.Panel_Del_H.Controls.Add(Me.Label75)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row7)
        Me.Panel_Del_H.Controls.Add(Me.Panel3)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row6)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row5)
        Me.Panel_Del_H.Controls.Add(Me.CheckBox_Dis_From_Orifice_Pos)
        Me.Panel_Del_H.Controls.Add(Me.Button_Vac_Accept)
        Me.Panel_Del_H.Controls.Add(Me.Label_Vac_Unit2)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Vac_Row2)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Vac_Row1)
        Me.Panel_Del_H.Controls.Add(Me.Button_Del_H_Accept)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row1)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row4)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row3)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row2)
        Me.Panel_Del_H.Controls.Add(Me.PictureBox_Vac)
        Me.Panel_Del_H.Controls.Add(Me.PictureBox_Del_H)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Audit_Flow_Control)
        Me.Panel_Del_H.Controls.Add(Me.Label_Vac)
        Me.Panel_Del_H.Controls.Add(Me.Label31)
        Me.Panel_Del_H.Controls.Add(Me.Label32)
        Me.Panel_Del_H.Controls.Add(Me.Label33)
        Me.Panel_Del_H.Controls.Add(Me.Label35)
        Me.Panel_Del_H.Controls.Add(Me.Label_Vac_Unit)
        Me.Panel_Del_H.Controls.Add(Me.Label_Delta_H_Unit)
        Me.Panel_Del_H.Controls.Add(Me.TextBox_Vac_Max)
        Me.Panel_Del_H.Controls.Add(Me.Label97)
        Me.Panel_Del_H.Controls.Add(Me.TextBox_Del_H_Var_Max)
        Me.Panel_Del_H.Controls.Add(Me.Label_Delta_H_Unit2)
        Me.Panel_Del_H.Controls.Add(Me.Label28)
        Me.Panel_Del_H.Controls.Add(Me.Label_Del_H)
        Me.Panel_Del_H.Location = New System.Drawing.Point(5, 699)
        Me.Panel_Del_H.Name = "Panel_Del_H"
        Me.Panel_Del_H.Size = New System.Drawing.Size(920, 457)
        Me.Panel_Del_H.TabIndex = 1017
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel17.Controls.Add(Me.Label_Baro_Unit)
        Me.Panel17.Controls.Add(Me.Label126)
        Me.Panel17.Controls.Add(Me.Label3)
        Me.Panel17.Controls.Add(Me.Label27)
        Me.Panel17.Controls.Add(Me.Label29)
        Me.Panel17.Controls.Add(Me.Label30)
        Me.Panel17.Controls.Add(Me.Panel_Baro_Row)
        Me.Panel17.Controls.Add(Me.PictureBox_Baro)
        Me.Panel17.Controls.Add(Me.TextBox_Baro_Max)
        Me.Panel17.Controls.Add(Me.Button_Baro_Accept)
        Me.Panel17.Controls.Add(Me.Label_Baro_Unit2)
        Me.Panel17.Controls.Add(Me.Label_Baro)
        Me.Panel17.Controls.Add(Me.Label4)
        Me.Panel17.Location = New System.Drawing.Point(0, -3)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(919, 72)
        Me.Panel17.TabIndex = 1285
        '
        'Label_Baro_Unit
        '
        Me.Label_Baro_Unit.AutoSize = True
        Me.Label_Baro_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Baro_Unit.Location = New System.Drawing.Point(5, 32)
        Me.Label_Baro_Unit.Name = "Label_Baro_Unit"
        Me.Label_Baro_Unit.Size = New System.Drawing.Size(59, 17)
        Me.Label_Baro_Unit.TabIndex = 1291
        Me.Label_Baro_Unit.Text = "(in-Hg)"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Teal
        Me.Label126.Location = New System.Drawing.Point(100, 46)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(257, 17)
        Me.Label126.TabIndex = 1290
        Me.Label126.Text = "Using The Current Barometric Pressure"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(467, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 37)
        Me.Label3.TabIndex = 1289
        Me.Label3.Text = "Ref. Value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(567, 11)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 23)
        Me.Label27.TabIndex = 1287
        Me.Label27.Text = "(Max.)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(706, 11)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 23)
        Me.Label29.TabIndex = 1288
        Me.Label29.Text = "(Min.)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(630, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 37)
        Me.Label30.TabIndex = 1286
        Me.Label30.Text = "Console Value"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel_Baro_Row
        '
        Me.Panel_Baro_Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_Baro_Row.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Baro_Row.Controls.Add(Me.Button_Baro)
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Min)
        Me.Panel_Baro_Row.Controls.Add(Me.TextBox_Baro_Ref)
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Max)
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Con)
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Result)
        Me.Panel_Baro_Row.Location = New System.Drawing.Point(465, 37)
        Me.Panel_Baro_Row.Name = "Panel_Baro_Row"
        Me.Panel_Baro_Row.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Baro_Row.TabIndex = 1285
        '
        'Button_Baro
        '
        Me.Button_Baro.Location = New System.Drawing.Point(380, 2)
        Me.Button_Baro.Name = "Button_Baro"
        Me.Button_Baro.Size = New System.Drawing.Size(55, 23)
        Me.Button_Baro.TabIndex = 987
        Me.Button_Baro.Text = "Accept"
        Me.Button_Baro.UseVisualStyleBackColor = True
        Me.Button_Baro.Visible = False
        '
        'Label_Baro_Min
        '
        Me.Label_Baro_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Min.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_Min.Location = New System.Drawing.Point(243, 5)
        Me.Label_Baro_Min.Name = "Label_Baro_Min"
        Me.Label_Baro_Min.Size = New System.Drawing.Size(49, 17)
        Me.Label_Baro_Min.TabIndex = 992
        Me.Label_Baro_Min.Text = " "
        Me.Label_Baro_Min.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Baro_Ref
        '
        Me.TextBox_Baro_Ref.BackColor = System.Drawing.Color.White
        Me.TextBox_Baro_Ref.Enabled = False
        Me.TextBox_Baro_Ref.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_Ref.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Baro_Ref.Location = New System.Drawing.Point(8, 2)
        Me.TextBox_Baro_Ref.Name = "TextBox_Baro_Ref"
        Me.TextBox_Baro_Ref.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Baro_Ref.TabIndex = 986
        Me.TextBox_Baro_Ref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Baro_Max
        '
        Me.Label_Baro_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Max.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_Max.Location = New System.Drawing.Point(104, 5)
        Me.Label_Baro_Max.Name = "Label_Baro_Max"
        Me.Label_Baro_Max.Size = New System.Drawing.Size(49, 17)
        Me.Label_Baro_Max.TabIndex = 991
        Me.Label_Baro_Max.Text = " "
        Me.Label_Baro_Max.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Baro_Con
        '
        Me.Label_Baro_Con.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Con.ForeColor = System.Drawing.Color.Blue
        Me.Label_Baro_Con.Location = New System.Drawing.Point(174, 5)
        Me.Label_Baro_Con.Name = "Label_Baro_Con"
        Me.Label_Baro_Con.Size = New System.Drawing.Size(49, 17)
        Me.Label_Baro_Con.TabIndex = 988
        Me.Label_Baro_Con.Text = " "
        '
        'Label_Baro_Result
        '
        Me.Label_Baro_Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Result.ForeColor = System.Drawing.Color.Green
        Me.Label_Baro_Result.Location = New System.Drawing.Point(301, 7)
        Me.Label_Baro_Result.Name = "Label_Baro_Result"
        Me.Label_Baro_Result.Size = New System.Drawing.Size(56, 13)
        Me.Label_Baro_Result.TabIndex = 989
        Me.Label_Baro_Result.Text = "      -"
        '
        'PictureBox_Baro
        '
        Me.PictureBox_Baro.Image = My.Resources.Resources.Check_LightCyan
        Me.PictureBox_Baro.Location = New System.Drawing.Point(103, 9)
        Me.PictureBox_Baro.Name = "PictureBox_Baro"
        Me.PictureBox_Baro.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Baro.TabIndex = 1262
        Me.PictureBox_Baro.TabStop = False
        Me.PictureBox_Baro.Visible = False
        '
        'TextBox_Baro_Max
        '
        Me.TextBox_Baro_Max.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Baro_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_Max.Location = New System.Drawing.Point(220, 7)
        Me.TextBox_Baro_Max.Name = "TextBox_Baro_Max"
        Me.TextBox_Baro_Max.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Baro_Max.TabIndex = 1216
        Me.TextBox_Baro_Max.Text = "0.3937"
        Me.TextBox_Baro_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Baro_Accept
        '
        Me.Button_Baro_Accept.Location = New System.Drawing.Point(389, 6)
        Me.Button_Baro_Accept.Name = "Button_Baro_Accept"
        Me.Button_Baro_Accept.Size = New System.Drawing.Size(55, 23)
        Me.Button_Baro_Accept.TabIndex = 1220
        Me.Button_Baro_Accept.Text = "Accept"
        Me.Button_Baro_Accept.UseVisualStyleBackColor = True
        '
        'Label_Baro_Unit2
        '
        Me.Label_Baro_Unit2.AutoSize = True
        Me.Label_Baro_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_Unit2.Location = New System.Drawing.Point(272, 9)
        Me.Label_Baro_Unit2.Name = "Label_Baro_Unit2"
        Me.Label_Baro_Unit2.Size = New System.Drawing.Size(38, 17)
        Me.Label_Baro_Unit2.TabIndex = 1219
        Me.Label_Baro_Unit2.Text = "inch"
        Me.Label_Baro_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Baro
        '
        Me.Label_Baro.AutoSize = True
        Me.Label_Baro.BackColor = System.Drawing.Color.Transparent
        Me.Label_Baro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Baro.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro.Location = New System.Drawing.Point(4, 8)
        Me.Label_Baro.Name = "Label_Baro"
        Me.Label_Baro.Size = New System.Drawing.Size(95, 22)
        Me.Label_Baro.TabIndex = 1214
        Me.Label_Baro.Text = "Barometer"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(127, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 40)
        Me.Label4.TabIndex = 1218
        Me.Label4.Text = "Maximum Variation: ±"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(613, 90)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(295, 16)
        Me.Label47.TabIndex = 1282
        Me.Label47.Text = "** Disconnect Transducers from the DGM Orifice."
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.Visible = False
        '
        'CheckBox_Dis_From_Orifice_Neg
        '
        Me.CheckBox_Dis_From_Orifice_Neg.AutoSize = True
        Me.CheckBox_Dis_From_Orifice_Neg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Dis_From_Orifice_Neg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_Dis_From_Orifice_Neg.Location = New System.Drawing.Point(710, 113)
        Me.CheckBox_Dis_From_Orifice_Neg.Name = "CheckBox_Dis_From_Orifice_Neg"
        Me.CheckBox_Dis_From_Orifice_Neg.Size = New System.Drawing.Size(198, 20)
        Me.CheckBox_Dis_From_Orifice_Neg.TabIndex = 1281
        Me.CheckBox_Dis_From_Orifice_Neg.Text = "**Disconnect Transducers (-)"
        Me.CheckBox_Dis_From_Orifice_Neg.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Green
        Me.Label46.Location = New System.Drawing.Point(594, 112)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(111, 18)
        Me.Label46.TabIndex = 1280
        Me.Label46.Text = "Negative Side"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(531, 131)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(55, 36)
        Me.Label38.TabIndex = 1279
        Me.Label38.Text = "Ref. Value"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(586, 141)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(55, 23)
        Me.Label40.TabIndex = 1277
        Me.Label40.Text = "(Max.)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(714, 141)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(55, 23)
        Me.Label41.TabIndex = 1278
        Me.Label41.Text = "(Min.)"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(645, 131)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(69, 36)
        Me.Label43.TabIndex = 1276
        Me.Label43.Text = "Console Value"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.Green
        Me.Label75.Location = New System.Drawing.Point(146, 113)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(106, 18)
        Me.Label75.TabIndex = 1274
        Me.Label75.Text = "Positive Side"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Del_H_Row7
        '
        Me.Panel_Del_H_Row7.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Del_H_Row7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row7.Controls.Add(Me.Button_Del_H7)
        Me.Panel_Del_H_Row7.Controls.Add(Me.Label_Del_H_Min7)
        Me.Panel_Del_H_Row7.Controls.Add(Me.TextBox_Del_H_Ref7)
        Me.Panel_Del_H_Row7.Controls.Add(Me.Label_Del_H_Max7)
        Me.Panel_Del_H_Row7.Controls.Add(Me.Label_Del_H_Con7)
        Me.Panel_Del_H_Row7.Controls.Add(Me.Label52)
        Me.Panel_Del_H_Row7.Controls.Add(Me.Label_Del_H_Result7)
        Me.Panel_Del_H_Row7.Location = New System.Drawing.Point(464, 222)
        Me.Panel_Del_H_Row7.Name = "Panel_Del_H_Row7"
        Me.Panel_Del_H_Row7.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Del_H_Row7.TabIndex = 1273
        '
        'Button_Del_H7
        '
        Me.Button_Del_H7.Location = New System.Drawing.Point(380, 2)
        Me.Button_Del_H7.Name = "Button_Del_H7"
        Me.Button_Del_H7.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H7.TabIndex = 987
        Me.Button_Del_H7.Text = "Accept"
        Me.Button_Del_H7.UseVisualStyleBackColor = True
        Me.Button_Del_H7.Visible = False
        '
        'Label_Del_H_Min7
        '
        Me.Label_Del_H_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min7.Location = New System.Drawing.Point(249, 5)
        Me.Label_Del_H_Min7.Name = "Label_Del_H_Min7"
        Me.Label_Del_H_Min7.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min7.TabIndex = 992
        Me.Label_Del_H_Min7.Text = " "
        Me.Label_Del_H_Min7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref7
        '
        Me.TextBox_Del_H_Ref7.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref7.Enabled = False
        Me.TextBox_Del_H_Ref7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref7.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref7.Location = New System.Drawing.Point(71, 2)
        Me.TextBox_Del_H_Ref7.Name = "TextBox_Del_H_Ref7"
        Me.TextBox_Del_H_Ref7.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref7.TabIndex = 986
        Me.TextBox_Del_H_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max7
        '
        Me.Label_Del_H_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max7.Location = New System.Drawing.Point(122, 5)
        Me.Label_Del_H_Max7.Name = "Label_Del_H_Max7"
        Me.Label_Del_H_Max7.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max7.TabIndex = 991
        Me.Label_Del_H_Max7.Text = " "
        Me.Label_Del_H_Max7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con7
        '
        Me.Label_Del_H_Con7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con7.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con7.Location = New System.Drawing.Point(194, 5)
        Me.Label_Del_H_Con7.Name = "Label_Del_H_Con7"
        Me.Label_Del_H_Con7.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con7.TabIndex = 988
        Me.Label_Del_H_Con7.Text = " "
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Teal
        Me.Label52.Location = New System.Drawing.Point(1, 5)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(46, 17)
        Me.Label52.TabIndex = 990
        Me.Label52.Text = "(-) Hi"
        '
        'Label_Del_H_Result7
        '
        Me.Label_Del_H_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result7.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result7.Location = New System.Drawing.Point(308, 7)
        Me.Label_Del_H_Result7.Name = "Label_Del_H_Result7"
        Me.Label_Del_H_Result7.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result7.TabIndex = 989
        Me.Label_Del_H_Result7.Text = "      -"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.TextBox_Audit_Notes)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Location = New System.Drawing.Point(666, 257)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(243, 183)
        Me.Panel3.TabIndex = 1256
        '
        'TextBox_Audit_Notes
        '
        Me.TextBox_Audit_Notes.BackColor = System.Drawing.Color.White
        Me.TextBox_Audit_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Audit_Notes.Location = New System.Drawing.Point(2, 30)
        Me.TextBox_Audit_Notes.Multiline = True
        Me.TextBox_Audit_Notes.Name = "TextBox_Audit_Notes"
        Me.TextBox_Audit_Notes.Size = New System.Drawing.Size(237, 148)
        Me.TextBox_Audit_Notes.TabIndex = 1265
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(-3, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(130, 23)
        Me.Label11.TabIndex = 1266
        Me.Label11.Text = "Audit Notes:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Del_H_Row6
        '
        Me.Panel_Del_H_Row6.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Del_H_Row6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row6.Controls.Add(Me.Button_Del_H6)
        Me.Panel_Del_H_Row6.Controls.Add(Me.Label_Del_H_Min6)
        Me.Panel_Del_H_Row6.Controls.Add(Me.TextBox_Del_H_Ref6)
        Me.Panel_Del_H_Row6.Controls.Add(Me.Label_Del_H_Max6)
        Me.Panel_Del_H_Row6.Controls.Add(Me.Label_Del_H_Con6)
        Me.Panel_Del_H_Row6.Controls.Add(Me.Label66)
        Me.Panel_Del_H_Row6.Controls.Add(Me.Label_Del_H_Result6)
        Me.Panel_Del_H_Row6.Location = New System.Drawing.Point(464, 195)
        Me.Panel_Del_H_Row6.Name = "Panel_Del_H_Row6"
        Me.Panel_Del_H_Row6.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Del_H_Row6.TabIndex = 1272
        '
        'Button_Del_H6
        '
        Me.Button_Del_H6.Location = New System.Drawing.Point(380, 2)
        Me.Button_Del_H6.Name = "Button_Del_H6"
        Me.Button_Del_H6.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H6.TabIndex = 987
        Me.Button_Del_H6.Text = "Accept"
        Me.Button_Del_H6.UseVisualStyleBackColor = True
        Me.Button_Del_H6.Visible = False
        '
        'Label_Del_H_Min6
        '
        Me.Label_Del_H_Min6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min6.Location = New System.Drawing.Point(249, 5)
        Me.Label_Del_H_Min6.Name = "Label_Del_H_Min6"
        Me.Label_Del_H_Min6.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min6.TabIndex = 992
        Me.Label_Del_H_Min6.Text = " "
        Me.Label_Del_H_Min6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref6
        '
        Me.TextBox_Del_H_Ref6.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref6.Enabled = False
        Me.TextBox_Del_H_Ref6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref6.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref6.Location = New System.Drawing.Point(71, 2)
        Me.TextBox_Del_H_Ref6.Name = "TextBox_Del_H_Ref6"
        Me.TextBox_Del_H_Ref6.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref6.TabIndex = 986
        Me.TextBox_Del_H_Ref6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max6
        '
        Me.Label_Del_H_Max6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max6.Location = New System.Drawing.Point(122, 5)
        Me.Label_Del_H_Max6.Name = "Label_Del_H_Max6"
        Me.Label_Del_H_Max6.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max6.TabIndex = 991
        Me.Label_Del_H_Max6.Text = " "
        Me.Label_Del_H_Max6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con6
        '
        Me.Label_Del_H_Con6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con6.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con6.Location = New System.Drawing.Point(194, 5)
        Me.Label_Del_H_Con6.Name = "Label_Del_H_Con6"
        Me.Label_Del_H_Con6.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con6.TabIndex = 988
        Me.Label_Del_H_Con6.Text = " "
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Teal
        Me.Label66.Location = New System.Drawing.Point(1, 5)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(56, 17)
        Me.Label66.TabIndex = 990
        Me.Label66.Text = "(-) Mid"
        '
        'Label_Del_H_Result6
        '
        Me.Label_Del_H_Result6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result6.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result6.Location = New System.Drawing.Point(308, 7)
        Me.Label_Del_H_Result6.Name = "Label_Del_H_Result6"
        Me.Label_Del_H_Result6.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result6.TabIndex = 989
        Me.Label_Del_H_Result6.Text = "      -"
        '
        'Panel_Del_H_Row5
        '
        Me.Panel_Del_H_Row5.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Del_H_Row5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row5.Controls.Add(Me.Button_Del_H5)
        Me.Panel_Del_H_Row5.Controls.Add(Me.Label_Del_H_Min5)
        Me.Panel_Del_H_Row5.Controls.Add(Me.TextBox_Del_H_Ref5)
        Me.Panel_Del_H_Row5.Controls.Add(Me.Label_Del_H_Max5)
        Me.Panel_Del_H_Row5.Controls.Add(Me.Label_Del_H_Con5)
        Me.Panel_Del_H_Row5.Controls.Add(Me.Label73)
        Me.Panel_Del_H_Row5.Controls.Add(Me.Label_Del_H_Result5)
        Me.Panel_Del_H_Row5.Location = New System.Drawing.Point(464, 167)
        Me.Panel_Del_H_Row5.Name = "Panel_Del_H_Row5"
        Me.Panel_Del_H_Row5.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Del_H_Row5.TabIndex = 1271
        '
        'Button_Del_H5
        '
        Me.Button_Del_H5.Location = New System.Drawing.Point(380, 2)
        Me.Button_Del_H5.Name = "Button_Del_H5"
        Me.Button_Del_H5.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H5.TabIndex = 987
        Me.Button_Del_H5.Text = "Accept"
        Me.Button_Del_H5.UseVisualStyleBackColor = True
        Me.Button_Del_H5.Visible = False
        '
        'Label_Del_H_Min5
        '
        Me.Label_Del_H_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min5.Location = New System.Drawing.Point(249, 5)
        Me.Label_Del_H_Min5.Name = "Label_Del_H_Min5"
        Me.Label_Del_H_Min5.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min5.TabIndex = 992
        Me.Label_Del_H_Min5.Text = " "
        Me.Label_Del_H_Min5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref5
        '
        Me.TextBox_Del_H_Ref5.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref5.Enabled = False
        Me.TextBox_Del_H_Ref5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref5.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref5.Location = New System.Drawing.Point(71, 2)
        Me.TextBox_Del_H_Ref5.Name = "TextBox_Del_H_Ref5"
        Me.TextBox_Del_H_Ref5.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref5.TabIndex = 986
        Me.TextBox_Del_H_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    End Sub

End Class
