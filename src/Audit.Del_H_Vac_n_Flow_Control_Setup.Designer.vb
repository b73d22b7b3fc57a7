Partial Class Audit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Audit))
        '
        'Label_Del_H_Max5
        '
        Me.Label_Del_H_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max5.Location = New System.Drawing.Point(122, 5)
        Me.Label_Del_H_Max5.Name = "Label_Del_H_Max5"
        Me.Label_Del_H_Max5.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max5.TabIndex = 991
        Me.Label_Del_H_Max5.Text = " "
        Me.Label_Del_H_Max5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con5
        '
        Me.Label_Del_H_Con5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con5.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con5.Location = New System.Drawing.Point(194, 5)
        Me.Label_Del_H_Con5.Name = "Label_Del_H_Con5"
        Me.Label_Del_H_Con5.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con5.TabIndex = 988
        Me.Label_Del_H_Con5.Text = " "
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.Teal
        Me.Label73.Location = New System.Drawing.Point(1, 5)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(49, 17)
        Me.Label73.TabIndex = 990
        Me.Label73.Text = "(-) Lo"
        '
        'Label_Del_H_Result5
        '
        Me.Label_Del_H_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result5.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result5.Location = New System.Drawing.Point(308, 7)
        Me.Label_Del_H_Result5.Name = "Label_Del_H_Result5"
        Me.Label_Del_H_Result5.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result5.TabIndex = 989
        Me.Label_Del_H_Result5.Text = "      -"
        '
        'CheckBox_Dis_From_Orifice_Pos
        '
        Me.CheckBox_Dis_From_Orifice_Pos.AutoSize = True
        Me.CheckBox_Dis_From_Orifice_Pos.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Dis_From_Orifice_Pos.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_Dis_From_Orifice_Pos.Location = New System.Drawing.Point(257, 113)
        Me.CheckBox_Dis_From_Orifice_Pos.Name = "CheckBox_Dis_From_Orifice_Pos"
        Me.CheckBox_Dis_From_Orifice_Pos.Size = New System.Drawing.Size(201, 20)
        Me.CheckBox_Dis_From_Orifice_Pos.TabIndex = 1269
        Me.CheckBox_Dis_From_Orifice_Pos.Text = "**Disconnect Transducers (+)"
        Me.CheckBox_Dis_From_Orifice_Pos.UseVisualStyleBackColor = True
        '
        'Button_Vac_Accept
        '
        Me.Button_Vac_Accept.Location = New System.Drawing.Point(390, 294)
        Me.Button_Vac_Accept.Name = "Button_Vac_Accept"
        Me.Button_Vac_Accept.Size = New System.Drawing.Size(55, 23)
        Me.Button_Vac_Accept.TabIndex = 1208
        Me.Button_Vac_Accept.Text = "Accept"
        Me.Button_Vac_Accept.UseVisualStyleBackColor = True
        '
        'Label_Vac_Unit2
        '
        Me.Label_Vac_Unit2.AutoSize = True
        Me.Label_Vac_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Unit2.Location = New System.Drawing.Point(329, 297)
        Me.Label_Vac_Unit2.Name = "Label_Vac_Unit2"
        Me.Label_Vac_Unit2.Size = New System.Drawing.Size(47, 17)
        Me.Label_Vac_Unit2.TabIndex = 1207
        Me.Label_Vac_Unit2.Text = "in-Hg"
        Me.Label_Vac_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Vac_Row2
        '
        Me.Panel_Vac_Row2.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Vac_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Vac_Row2.Controls.Add(Me.Label84)
        Me.Panel_Vac_Row2.Controls.Add(Me.Button_Vac2)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Min2)
        Me.Panel_Vac_Row2.Controls.Add(Me.TextBox_Vac_Ref2)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Max2)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Con2)
        Me.Panel_Vac_Row2.Controls.Add(Me.Label_Vac_Result2)
        Me.Panel_Vac_Row2.Location = New System.Drawing.Point(8, 388)
        Me.Panel_Vac_Row2.Name = "Panel_Vac_Row2"
        Me.Panel_Vac_Row2.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Vac_Row2.TabIndex = 1022
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Teal
        Me.Label84.Location = New System.Drawing.Point(0, 5)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(45, 17)
        Me.Label84.TabIndex = 994
        Me.Label84.Text = "Span"
        '
        'Button_Vac2
        '
        Me.Button_Vac2.Location = New System.Drawing.Point(381, 2)
        Me.Button_Vac2.Name = "Button_Vac2"
        Me.Button_Vac2.Size = New System.Drawing.Size(55, 23)
        Me.Button_Vac2.TabIndex = 987
        Me.Button_Vac2.Text = "Accept"
        Me.Button_Vac2.UseVisualStyleBackColor = True
        Me.Button_Vac2.Visible = False
        '
        'Label_Vac_Min2
        '
        Me.Label_Vac_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Min2.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Min2.Location = New System.Drawing.Point(247, 5)
        Me.Label_Vac_Min2.Name = "Label_Vac_Min2"
        Me.Label_Vac_Min2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Min2.TabIndex = 992
        Me.Label_Vac_Min2.Text = " "
        Me.Label_Vac_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Vac_Ref2
        '
        Me.TextBox_Vac_Ref2.BackColor = System.Drawing.Color.White
        Me.TextBox_Vac_Ref2.Enabled = False
        Me.TextBox_Vac_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Ref2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Vac_Ref2.Location = New System.Drawing.Point(69, 2)
        Me.TextBox_Vac_Ref2.Name = "TextBox_Vac_Ref2"
        Me.TextBox_Vac_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Vac_Ref2.TabIndex = 986
        Me.TextBox_Vac_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Vac_Max2
        '
        Me.Label_Vac_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Max2.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Max2.Location = New System.Drawing.Point(120, 5)
        Me.Label_Vac_Max2.Name = "Label_Vac_Max2"
        Me.Label_Vac_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Max2.TabIndex = 991
        Me.Label_Vac_Max2.Text = " "
        Me.Label_Vac_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Con2
        '
        Me.Label_Vac_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Vac_Con2.Location = New System.Drawing.Point(192, 5)
        Me.Label_Vac_Con2.Name = "Label_Vac_Con2"
        Me.Label_Vac_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Con2.TabIndex = 988
        Me.Label_Vac_Con2.Text = " "
        '
        'Label_Vac_Result2
        '
        Me.Label_Vac_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_Vac_Result2.Location = New System.Drawing.Point(306, 7)
        Me.Label_Vac_Result2.Name = "Label_Vac_Result2"
        Me.Label_Vac_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_Vac_Result2.TabIndex = 989
        Me.Label_Vac_Result2.Text = "      -"
        '
        'Panel_Vac_Row1
        '
        Me.Panel_Vac_Row1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Vac_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Vac_Row1.Controls.Add(Me.Label57)
        Me.Panel_Vac_Row1.Controls.Add(Me.Button_Vac1)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Min1)
        Me.Panel_Vac_Row1.Controls.Add(Me.TextBox_Vac_Ref1)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Max1)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Con1)
        Me.Panel_Vac_Row1.Controls.Add(Me.Label_Vac_Result1)
        Me.Panel_Vac_Row1.Location = New System.Drawing.Point(8, 360)
        Me.Panel_Vac_Row1.Name = "Panel_Vac_Row1"
        Me.Panel_Vac_Row1.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Vac_Row1.TabIndex = 1021
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Teal
        Me.Label57.Location = New System.Drawing.Point(0, 5)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(42, 17)
        Me.Label57.TabIndex = 993
        Me.Label57.Text = "Zero"
        '
        'Button_Vac1
        '
        Me.Button_Vac1.Location = New System.Drawing.Point(381, 2)
        Me.Button_Vac1.Name = "Button_Vac1"
        Me.Button_Vac1.Size = New System.Drawing.Size(55, 23)
        Me.Button_Vac1.TabIndex = 987
        Me.Button_Vac1.Text = "Accept"
        Me.Button_Vac1.UseVisualStyleBackColor = True
        Me.Button_Vac1.Visible = False
        '
        'Label_Vac_Min1
        '
        Me.Label_Vac_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Min1.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Min1.Location = New System.Drawing.Point(247, 5)
        Me.Label_Vac_Min1.Name = "Label_Vac_Min1"
        Me.Label_Vac_Min1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Min1.TabIndex = 992
        Me.Label_Vac_Min1.Text = " "
        Me.Label_Vac_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Vac_Ref1
        '
        Me.TextBox_Vac_Ref1.BackColor = System.Drawing.Color.White
        Me.TextBox_Vac_Ref1.Enabled = False
        Me.TextBox_Vac_Ref1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vac_Ref1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Vac_Ref1.Location = New System.Drawing.Point(69, 2)
        Me.TextBox_Vac_Ref1.Name = "TextBox_Vac_Ref1"
        Me.TextBox_Vac_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Vac_Ref1.TabIndex = 986
        Me.TextBox_Vac_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Vac_Max1
        '
        Me.Label_Vac_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Max1.ForeColor = System.Drawing.Color.Black
        Me.Label_Vac_Max1.Location = New System.Drawing.Point(120, 5)
        Me.Label_Vac_Max1.Name = "Label_Vac_Max1"
        Me.Label_Vac_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Max1.TabIndex = 991
        Me.Label_Vac_Max1.Text = " "
        Me.Label_Vac_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vac_Con1
        '
        Me.Label_Vac_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Vac_Con1.Location = New System.Drawing.Point(192, 5)
        Me.Label_Vac_Con1.Name = "Label_Vac_Con1"
        Me.Label_Vac_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Vac_Con1.TabIndex = 988
        Me.Label_Vac_Con1.Text = " "
        '
        'Label_Vac_Result1
        '
        Me.Label_Vac_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vac_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_Vac_Result1.Location = New System.Drawing.Point(306, 7)
        Me.Label_Vac_Result1.Name = "Label_Vac_Result1"
        Me.Label_Vac_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_Vac_Result1.TabIndex = 989
        Me.Label_Vac_Result1.Text = "      -"
        '
        'Button_Del_H_Accept
        '
        Me.Button_Del_H_Accept.Location = New System.Drawing.Point(419, 88)
        Me.Button_Del_H_Accept.Name = "Button_Del_H_Accept"
        Me.Button_Del_H_Accept.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H_Accept.TabIndex = 1020
        Me.Button_Del_H_Accept.Text = "Accept"
        Me.Button_Del_H_Accept.UseVisualStyleBackColor = True
        '
        'Panel_Del_H_Row1
        '
        Me.Panel_Del_H_Row1.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Del_H_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label39)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Button_Del_H1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Min1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.TextBox_Del_H_Ref1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Max1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Con1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Result1)
        Me.Panel_Del_H_Row1.Location = New System.Drawing.Point(8, 139)
        Me.Panel_Del_H_Row1.Name = "Panel_Del_H_Row1"
        Me.Panel_Del_H_Row1.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Del_H_Row1.TabIndex = 1010
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Teal
        Me.Label39.Location = New System.Drawing.Point(1, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(42, 17)
        Me.Label39.TabIndex = 993
        Me.Label39.Text = "Zero"
        '
        'Button_Del_H1
        '
        Me.Button_Del_H1.Location = New System.Drawing.Point(380, 2)
        Me.Button_Del_H1.Name = "Button_Del_H1"
        Me.Button_Del_H1.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H1.TabIndex = 987
        Me.Button_Del_H1.Text = "Accept"
        Me.Button_Del_H1.UseVisualStyleBackColor = True
        Me.Button_Del_H1.Visible = False
        '
        'Label_Del_H_Min1
        '
        Me.Label_Del_H_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min1.Location = New System.Drawing.Point(249, 5)
        Me.Label_Del_H_Min1.Name = "Label_Del_H_Min1"
        Me.Label_Del_H_Min1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min1.TabIndex = 992
        Me.Label_Del_H_Min1.Text = " "
        Me.Label_Del_H_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref1
        '
        Me.TextBox_Del_H_Ref1.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref1.Enabled = False
        Me.TextBox_Del_H_Ref1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref1.Location = New System.Drawing.Point(71, 2)
        Me.TextBox_Del_H_Ref1.Name = "TextBox_Del_H_Ref1"
        Me.TextBox_Del_H_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref1.TabIndex = 986
        Me.TextBox_Del_H_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max1
        '
        Me.Label_Del_H_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max1.Location = New System.Drawing.Point(122, 5)
        Me.Label_Del_H_Max1.Name = "Label_Del_H_Max1"
        Me.Label_Del_H_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max1.TabIndex = 991
        Me.Label_Del_H_Max1.Text = " "
        Me.Label_Del_H_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con1
        '
        Me.Label_Del_H_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con1.Location = New System.Drawing.Point(194, 5)
        Me.Label_Del_H_Con1.Name = "Label_Del_H_Con1"
        Me.Label_Del_H_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con1.TabIndex = 988
        Me.Label_Del_H_Con1.Text = " "
        '
        'Label_Del_H_Result1
        '
        Me.Label_Del_H_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result1.Location = New System.Drawing.Point(308, 7)
        Me.Label_Del_H_Result1.Name = "Label_Del_H_Result1"
        Me.Label_Del_H_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result1.TabIndex = 989
        Me.Label_Del_H_Result1.Text = "      -"
        '
        'Panel_Del_H_Row4
        '
        Me.Panel_Del_H_Row4.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Del_H_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row4.Controls.Add(Me.Button_Del_H4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Min4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.TextBox_Del_H_Ref4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Max4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Con4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label44)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Result4)
        Me.Panel_Del_H_Row4.Location = New System.Drawing.Point(8, 222)
        Me.Panel_Del_H_Row4.Name = "Panel_Del_H_Row4"
        Me.Panel_Del_H_Row4.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Del_H_Row4.TabIndex = 1013
        '
        'Button_Del_H4
        '
        Me.Button_Del_H4.Location = New System.Drawing.Point(380, 2)
        Me.Button_Del_H4.Name = "Button_Del_H4"
        Me.Button_Del_H4.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H4.TabIndex = 987
        Me.Button_Del_H4.Text = "Accept"
        Me.Button_Del_H4.UseVisualStyleBackColor = True
        Me.Button_Del_H4.Visible = False
        '
        'Label_Del_H_Min4
        '
        Me.Label_Del_H_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min4.Location = New System.Drawing.Point(249, 5)
        Me.Label_Del_H_Min4.Name = "Label_Del_H_Min4"
        Me.Label_Del_H_Min4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min4.TabIndex = 992
        Me.Label_Del_H_Min4.Text = " "
        Me.Label_Del_H_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref4
        '
        Me.TextBox_Del_H_Ref4.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref4.Enabled = False
        Me.TextBox_Del_H_Ref4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref4.Location = New System.Drawing.Point(71, 2)
        Me.TextBox_Del_H_Ref4.Name = "TextBox_Del_H_Ref4"
        Me.TextBox_Del_H_Ref4.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref4.TabIndex = 986
        Me.TextBox_Del_H_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max4
        '
        Me.Label_Del_H_Max4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max4.Location = New System.Drawing.Point(122, 5)
        Me.Label_Del_H_Max4.Name = "Label_Del_H_Max4"
        Me.Label_Del_H_Max4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max4.TabIndex = 991
        Me.Label_Del_H_Max4.Text = " "
        Me.Label_Del_H_Max4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con4
        '
        Me.Label_Del_H_Con4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con4.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con4.Location = New System.Drawing.Point(194, 5)
        Me.Label_Del_H_Con4.Name = "Label_Del_H_Con4"
        Me.Label_Del_H_Con4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con4.TabIndex = 988
        Me.Label_Del_H_Con4.Text = " "
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Teal
        Me.Label44.Location = New System.Drawing.Point(1, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(49, 17)
        Me.Label44.TabIndex = 990
        Me.Label44.Text = "(+) Hi"
        '
        'Label_Del_H_Result4
        '
        Me.Label_Del_H_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result4.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result4.Location = New System.Drawing.Point(308, 7)
        Me.Label_Del_H_Result4.Name = "Label_Del_H_Result4"
        Me.Label_Del_H_Result4.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result4.TabIndex = 989
        Me.Label_Del_H_Result4.Text = "      -"
        '
        'Panel_Del_H_Row3
        '
        Me.Panel_Del_H_Row3.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Del_H_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row3.Controls.Add(Me.Button_Del_H3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Min3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.TextBox_Del_H_Ref3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Max3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Con3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label50)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Result3)
        Me.Panel_Del_H_Row3.Location = New System.Drawing.Point(8, 195)
        Me.Panel_Del_H_Row3.Name = "Panel_Del_H_Row3"
        Me.Panel_Del_H_Row3.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Del_H_Row3.TabIndex = 1012
        '
        'Button_Del_H3
        '
        Me.Button_Del_H3.Location = New System.Drawing.Point(380, 2)
        Me.Button_Del_H3.Name = "Button_Del_H3"
        Me.Button_Del_H3.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H3.TabIndex = 987
        Me.Button_Del_H3.Text = "Accept"
        Me.Button_Del_H3.UseVisualStyleBackColor = True
        Me.Button_Del_H3.Visible = False
        '
        'Label_Del_H_Min3
        '
        Me.Label_Del_H_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min3.Location = New System.Drawing.Point(249, 5)
        Me.Label_Del_H_Min3.Name = "Label_Del_H_Min3"
        Me.Label_Del_H_Min3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min3.TabIndex = 992
        Me.Label_Del_H_Min3.Text = " "
        Me.Label_Del_H_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref3
        '
        Me.TextBox_Del_H_Ref3.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref3.Enabled = False
        Me.TextBox_Del_H_Ref3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref3.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref3.Location = New System.Drawing.Point(71, 2)
        Me.TextBox_Del_H_Ref3.Name = "TextBox_Del_H_Ref3"
        Me.TextBox_Del_H_Ref3.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref3.TabIndex = 986
        Me.TextBox_Del_H_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max3
        '
        Me.Label_Del_H_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max3.Location = New System.Drawing.Point(122, 5)
        Me.Label_Del_H_Max3.Name = "Label_Del_H_Max3"
        Me.Label_Del_H_Max3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max3.TabIndex = 991
        Me.Label_Del_H_Max3.Text = " "
        Me.Label_Del_H_Max3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con3
        '
        Me.Label_Del_H_Con3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con3.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con3.Location = New System.Drawing.Point(194, 5)
        Me.Label_Del_H_Con3.Name = "Label_Del_H_Con3"
        Me.Label_Del_H_Con3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con3.TabIndex = 988
        Me.Label_Del_H_Con3.Text = " "
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Teal
        Me.Label50.Location = New System.Drawing.Point(1, 5)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(59, 17)
        Me.Label50.TabIndex = 990
        Me.Label50.Text = "(+) Mid"
        '
        'Label_Del_H_Result3
        '
        Me.Label_Del_H_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result3.Location = New System.Drawing.Point(308, 7)
        Me.Label_Del_H_Result3.Name = "Label_Del_H_Result3"
        Me.Label_Del_H_Result3.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result3.TabIndex = 989
        Me.Label_Del_H_Result3.Text = "      -"
        '
        'Panel_Del_H_Row2
        '
        Me.Panel_Del_H_Row2.BackColor = System.Drawing.Color.Cornsilk
        Me.Panel_Del_H_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row2.Controls.Add(Me.Button_Del_H2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Min2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.TextBox_Del_H_Ref2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Max2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Con2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label56)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Result2)
        Me.Panel_Del_H_Row2.Location = New System.Drawing.Point(8, 167)
        Me.Panel_Del_H_Row2.Name = "Panel_Del_H_Row2"
        Me.Panel_Del_H_Row2.Size = New System.Drawing.Size(445, 29)
        Me.Panel_Del_H_Row2.TabIndex = 1011
        '
        'Button_Del_H2
        '
        Me.Button_Del_H2.Location = New System.Drawing.Point(380, 2)
        Me.Button_Del_H2.Name = "Button_Del_H2"
        Me.Button_Del_H2.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_H2.TabIndex = 987
        Me.Button_Del_H2.Text = "Accept"
        Me.Button_Del_H2.UseVisualStyleBackColor = True
        Me.Button_Del_H2.Visible = False
        '
        'Label_Del_H_Min2
        '
        Me.Label_Del_H_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min2.Location = New System.Drawing.Point(249, 5)
        Me.Label_Del_H_Min2.Name = "Label_Del_H_Min2"
        Me.Label_Del_H_Min2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min2.TabIndex = 992
        Me.Label_Del_H_Min2.Text = " "
        Me.Label_Del_H_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref2
        '
        Me.TextBox_Del_H_Ref2.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref2.Enabled = False
        Me.TextBox_Del_H_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref2.Location = New System.Drawing.Point(71, 2)
        Me.TextBox_Del_H_Ref2.Name = "TextBox_Del_H_Ref2"
        Me.TextBox_Del_H_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref2.TabIndex = 986
        Me.TextBox_Del_H_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max2
        '
        Me.Label_Del_H_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max2.Location = New System.Drawing.Point(122, 5)
        Me.Label_Del_H_Max2.Name = "Label_Del_H_Max2"
        Me.Label_Del_H_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max2.TabIndex = 991
        Me.Label_Del_H_Max2.Text = " "
        Me.Label_Del_H_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con2
        '
        Me.Label_Del_H_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con2.Location = New System.Drawing.Point(194, 5)
        Me.Label_Del_H_Con2.Name = "Label_Del_H_Con2"
        Me.Label_Del_H_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con2.TabIndex = 988
        Me.Label_Del_H_Con2.Text = " "
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Teal
        Me.Label56.Location = New System.Drawing.Point(1, 5)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(52, 17)
        Me.Label56.TabIndex = 990
        Me.Label56.Text = "(+) Lo"
        '
        'Label_Del_H_Result2
        '
        Me.Label_Del_H_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result2.Location = New System.Drawing.Point(308, 7)
        Me.Label_Del_H_Result2.Name = "Label_Del_H_Result2"
        Me.Label_Del_H_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result2.TabIndex = 989
        Me.Label_Del_H_Result2.Text = "      -"
        '
        'PictureBox_Vac
        '
        Me.PictureBox_Vac.Image = CType(resources.GetObject("PictureBox_Vac.Image"), System.Drawing.Image)
        Me.PictureBox_Vac.Location = New System.Drawing.Point(84, 291)
        Me.PictureBox_Vac.Name = "PictureBox_Vac"
        Me.PictureBox_Vac.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Vac.TabIndex = 1266
        Me.PictureBox_Vac.TabStop = False
        Me.PictureBox_Vac.Visible = False
        '
        'PictureBox_Del_H
        '
        Me.PictureBox_Del_H.Image = CType(resources.GetObject("PictureBox_Del_H.Image"), System.Drawing.Image)
        Me.PictureBox_Del_H.Location = New System.Drawing.Point(81, 92)
        Me.PictureBox_Del_H.Name = "PictureBox_Del_H"
        Me.PictureBox_Del_H.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Del_H.TabIndex = 1265
        Me.PictureBox_Del_H.TabStop = False
        Me.PictureBox_Del_H.Visible = False
        '
        'Panel_Audit_Flow_Control
        '
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Bypass_DD)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.RadioButton_Pump_OFF)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.RadioButton_Pump_ON)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Label91)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Main_DD)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Main_D)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Main_STOP)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Main_U)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Main_UU)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Bypass_D)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Bypass_STOP)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Bypass_U)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Button_Bypass_UU)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Label85)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Label86)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Label_Main)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Label_By_Pass)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.TrackBar_Main)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.Label87)
        Me.Panel_Audit_Flow_Control.Controls.Add(Me.TrackBar_Bypass)
        Me.Panel_Audit_Flow_Control.Location = New System.Drawing.Point(455, 255)
        Me.Panel_Audit_Flow_Control.Name = "Panel_Audit_Flow_Control"
        Me.Panel_Audit_Flow_Control.Size = New System.Drawing.Size(208, 195)
        Me.Panel_Audit_Flow_Control.TabIndex = 1263
        '
        'Button_Bypass_DD
        '
        Me.Button_Bypass_DD.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_DD.BackgroundImage = My.Resources.Resources.CBRight5
        Me.Button_Bypass_DD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_DD.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_DD.Location = New System.Drawing.Point(123, 154)
        Me.Button_Bypass_DD.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_DD.Name = "Button_Bypass_DD"
        Me.Button_Bypass_DD.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_DD.TabIndex = 1194
        Me.Button_Bypass_DD.UseVisualStyleBackColor = False
        '
        'RadioButton_Pump_OFF
        '
        Me.RadioButton_Pump_OFF.AutoSize = True
        Me.RadioButton_Pump_OFF.Checked = True
        Me.RadioButton_Pump_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Pump_OFF.ForeColor = System.Drawing.Color.Purple
        Me.RadioButton_Pump_OFF.Location = New System.Drawing.Point(16, 147)
        Me.RadioButton_Pump_OFF.Name = "RadioButton_Pump_OFF"
        Me.RadioButton_Pump_OFF.Size = New System.Drawing.Size(48, 19)
        Me.RadioButton_Pump_OFF.TabIndex = 1273
        Me.RadioButton_Pump_OFF.TabStop = True
        Me.RadioButton_Pump_OFF.Text = "OFF"
        Me.RadioButton_Pump_OFF.UseVisualStyleBackColor = True
        '
        'RadioButton_Pump_ON
        '
        Me.RadioButton_Pump_ON.AutoSize = True
        Me.RadioButton_Pump_ON.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Pump_ON.ForeColor = System.Drawing.Color.Purple
        Me.RadioButton_Pump_ON.Location = New System.Drawing.Point(16, 127)
        Me.RadioButton_Pump_ON.Name = "RadioButton_Pump_ON"
        Me.RadioButton_Pump_ON.Size = New System.Drawing.Size(43, 19)
        Me.RadioButton_Pump_ON.TabIndex = 1205
        Me.RadioButton_Pump_ON.Text = "ON"
        Me.RadioButton_Pump_ON.UseVisualStyleBackColor = True
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Transparent
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.Purple
        Me.Label91.Location = New System.Drawing.Point(2, 89)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(90, 42)
        Me.Label91.TabIndex = 1204
        Me.Label91.Text = "Maximum Vacuum"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Main_DD
        '
        Me.Button_Main_DD.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_DD.BackgroundImage = My.Resources.Resources.CBLeft51
        Me.Button_Main_DD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_DD.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_DD.Location = New System.Drawing.Point(182, 154)
        Me.Button_Main_DD.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_DD.Name = "Button_Main_DD"
        Me.Button_Main_DD.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_DD.TabIndex = 1199
        Me.Button_Main_DD.UseVisualStyleBackColor = False
        '
        'Button_Main_D
        '
        Me.Button_Main_D.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_D.BackgroundImage = My.Resources.Resources.CBLeft4
        Me.Button_Main_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_D.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_D.Location = New System.Drawing.Point(182, 126)
        Me.Button_Main_D.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_D.Name = "Button_Main_D"
        Me.Button_Main_D.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_D.TabIndex = 1198
        Me.Button_Main_D.UseVisualStyleBackColor = False
        '
        'Button_Main_STOP
        '
        Me.Button_Main_STOP.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_STOP.BackgroundImage = My.Resources.Resources.CBLeft3
        Me.Button_Main_STOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_STOP.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_STOP.Location = New System.Drawing.Point(182, 96)
        Me.Button_Main_STOP.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_STOP.Name = "Button_Main_STOP"
        Me.Button_Main_STOP.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_STOP.TabIndex = 1197
        Me.Button_Main_STOP.UseVisualStyleBackColor = False
        '
        'Button_Main_U
        '
        Me.Button_Main_U.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_U.BackgroundImage = My.Resources.Resources.CBLeft2
        Me.Button_Main_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_U.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_U.Location = New System.Drawing.Point(182, 66)
        Me.Button_Main_U.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_U.Name = "Button_Main_U"
        Me.Button_Main_U.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_U.TabIndex = 1196
        Me.Button_Main_U.UseVisualStyleBackColor = False
        '
        'Button_Main_UU
        '
        Me.Button_Main_UU.BackColor = System.Drawing.Color.Transparent
        Me.Button_Main_UU.BackgroundImage = My.Resources.Resources.CBLeft1
        Me.Button_Main_UU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Main_UU.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Main_UU.Location = New System.Drawing.Point(182, 37)
        Me.Button_Main_UU.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Main_UU.Name = "Button_Main_UU"
        Me.Button_Main_UU.Size = New System.Drawing.Size(22, 30)
        Me.Button_Main_UU.TabIndex = 1195
        Me.Button_Main_UU.UseVisualStyleBackColor = False
        '
        'Button_Bypass_D
        '
        Me.Button_Bypass_D.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_D.BackgroundImage = My.Resources.Resources.CBRight4
        Me.Button_Bypass_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_D.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_D.Location = New System.Drawing.Point(123, 126)
        Me.Button_Bypass_D.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_D.Name = "Button_Bypass_D"
        Me.Button_Bypass_D.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_D.TabIndex = 1193
        Me.Button_Bypass_D.UseVisualStyleBackColor = False
        '
        'Button_Bypass_STOP
        '
        Me.Button_Bypass_STOP.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_STOP.BackgroundImage = My.Resources.Resources.CBRight3
        Me.Button_Bypass_STOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_STOP.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_STOP.Location = New System.Drawing.Point(123, 96)
        Me.Button_Bypass_STOP.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_STOP.Name = "Button_Bypass_STOP"
        Me.Button_Bypass_STOP.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_STOP.TabIndex = 1192
        Me.Button_Bypass_STOP.UseVisualStyleBackColor = False
        '
        'Button_Bypass_U
        '
        Me.Button_Bypass_U.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_U.BackgroundImage = My.Resources.Resources.CBRight2
        Me.Button_Bypass_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_U.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_U.Location = New System.Drawing.Point(123, 66)
        Me.Button_Bypass_U.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_U.Name = "Button_Bypass_U"
        Me.Button_Bypass_U.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_U.TabIndex = 1191
        Me.Button_Bypass_U.UseVisualStyleBackColor = False
        '
        'Button_Bypass_UU
        '
        Me.Button_Bypass_UU.BackColor = System.Drawing.Color.Transparent
        Me.Button_Bypass_UU.BackgroundImage = My.Resources.Resources.CBRight12
        Me.Button_Bypass_UU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_UU.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_UU.Location = New System.Drawing.Point(123, 37)
        Me.Button_Bypass_UU.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_UU.Name = "Button_Bypass_UU"
        Me.Button_Bypass_UU.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_UU.TabIndex = 1190
        Me.Button_Bypass_UU.UseVisualStyleBackColor = False
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Location = New System.Drawing.Point(-5, 2)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(79, 48)
        Me.Label85.TabIndex = 1189
        Me.Label85.Text = "Valves Control"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label86
        '
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Label86.Location = New System.Drawing.Point(138, -2)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(50, 16)
        Me.Label86.TabIndex = 1188
        Me.Label86.Text = "Main"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label_Main
        '
        Me.Label_Main.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Main.ForeColor = System.Drawing.Color.FromArgb(CType(CType(58, Byte), Integer), CType(CType(176, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.Label_Main.Location = New System.Drawing.Point(138, 15)
        Me.Label_Main.Name = "Label_Main"
        Me.Label_Main.Size = New System.Drawing.Size(45, 24)
        Me.Label_Main.TabIndex = 1187
        Me.Label_Main.Text = "100.1"
        Me.Label_Main.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_By_Pass
        '
        Me.Label_By_Pass.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_By_Pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_By_Pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_By_Pass.ForeColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.Label_By_Pass.Location = New System.Drawing.Point(79, 15)
    End Sub
End Class
