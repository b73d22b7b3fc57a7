Partial Class Audit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TextBox_TC_1_Ref4
        '
        Me.TextBox_TC_1_Ref4.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref4.Name = "TextBox_TC_1_Ref4"
        Me.TextBox_TC_1_Ref4.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref4.TabIndex = 986
        Me.TextBox_TC_1_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Result4
        '
        Me.Label_TC_1_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result4.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result4.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result4.Name = "Label_TC_1_Result4"
        Me.Label_TC_1_Result4.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result4.TabIndex = 989
        Me.Label_TC_1_Result4.Text = "      -"
        '
        'Label_TC_1_Max4
        '
        Me.Label_TC_1_Max4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Max4.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max4.Name = "Label_TC_1_Max4"
        Me.Label_TC_1_Max4.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max4.TabIndex = 991
        Me.Label_TC_1_Max4.Text = " "
        Me.Label_TC_1_Max4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con4
        '
        Me.Label_TC_1_Con4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con4.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con4.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con4.Name = "Label_TC_1_Con4"
        Me.Label_TC_1_Con4.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con4.TabIndex = 988
        Me.Label_TC_1_Con4.Text = " "
        '
        'Panel_TC_1_Row4
        '
        Me.Panel_TC_1_Row4.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row4.Controls.Add(Me.Button_TC_1_4)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Min3)
        Me.Panel_TC_1_Row4.Controls.Add(Me.TextBox_TC_1_Ref3)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_Oven_)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Max3)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Result3)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Con3)
        Me.Panel_TC_1_Row4.Location = New System.Drawing.Point(15, 178)
        Me.Panel_TC_1_Row4.Name = "Panel_TC_1_Row4"
        Me.Panel_TC_1_Row4.Size = New System.Drawing.Size(471, 29)
        Me.Panel_TC_1_Row4.TabIndex = 1259
        '
        'Button_TC_1_4
        '
        Me.Button_TC_1_4.Location = New System.Drawing.Point(408, 2)
        Me.Button_TC_1_4.Name = "Button_TC_1_4"
        Me.Button_TC_1_4.Size = New System.Drawing.Size(55, 23)
        Me.Button_TC_1_4.TabIndex = 987
        Me.Button_TC_1_4.Text = "Accept"
        Me.Button_TC_1_4.UseVisualStyleBackColor = True
        Me.Button_TC_1_4.Visible = False
        '
        'Label_TC_1_Min3
        '
        Me.Label_TC_1_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min3.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Min3.Location = New System.Drawing.Point(277, 6)
        Me.Label_TC_1_Min3.Name = "Label_TC_1_Min3"
        Me.Label_TC_1_Min3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min3.TabIndex = 992
        Me.Label_TC_1_Min3.Text = " "
        Me.Label_TC_1_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref3
        '
        Me.TextBox_TC_1_Ref3.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref3.Enabled = False
        Me.TextBox_TC_1_Ref3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref3.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref3.Location = New System.Drawing.Point(99, 3)
        Me.TextBox_TC_1_Ref3.Name = "TextBox_TC_1_Ref3"
        Me.TextBox_TC_1_Ref3.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref3.TabIndex = 986
        Me.TextBox_TC_1_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Oven_
        '
        Me.Label_Oven_.AutoSize = True
        Me.Label_Oven_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Oven_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Oven_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Oven_.Location = New System.Drawing.Point(19, 6)
        Me.Label_Oven_.Name = "Label_Oven_"
        Me.Label_Oven_.Size = New System.Drawing.Size(46, 17)
        Me.Label_Oven_.TabIndex = 42
        Me.Label_Oven_.Text = "Oven"
        '
        'Label_TC_1_Max3
        '
        Me.Label_TC_1_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max3.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Max3.Location = New System.Drawing.Point(150, 6)
        Me.Label_TC_1_Max3.Name = "Label_TC_1_Max3"
        Me.Label_TC_1_Max3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max3.TabIndex = 991
        Me.Label_TC_1_Max3.Text = " "
        Me.Label_TC_1_Max3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Result3
        '
        Me.Label_TC_1_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result3.Location = New System.Drawing.Point(336, 8)
        Me.Label_TC_1_Result3.Name = "Label_TC_1_Result3"
        Me.Label_TC_1_Result3.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result3.TabIndex = 989
        Me.Label_TC_1_Result3.Text = "      -"
        '
        'Label_TC_1_Con3
        '
        Me.Label_TC_1_Con3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con3.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con3.Location = New System.Drawing.Point(222, 6)
        Me.Label_TC_1_Con3.Name = "Label_TC_1_Con3"
        Me.Label_TC_1_Con3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con3.TabIndex = 988
        Me.Label_TC_1_Con3.Text = " "
        '
        'Panel_TC_1_Row3
        '
        Me.Panel_TC_1_Row3.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row3.Controls.Add(Me.Button_TC_1_3)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Min2)
        Me.Panel_TC_1_Row3.Controls.Add(Me.TextBox_TC_1_Ref2)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_Probe_)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Max2)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Result2)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Con2)
        Me.Panel_TC_1_Row3.Location = New System.Drawing.Point(15, 150)
        Me.Panel_TC_1_Row3.Name = "Panel_TC_1_Row3"
        Me.Panel_TC_1_Row3.Size = New System.Drawing.Size(471, 29)
        Me.Panel_TC_1_Row3.TabIndex = 1258
        '
        'Button_TC_1_3
        '
        Me.Button_TC_1_3.Location = New System.Drawing.Point(408, 2)
        Me.Button_TC_1_3.Name = "Button_TC_1_3"
        Me.Button_TC_1_3.Size = New System.Drawing.Size(55, 23)
        Me.Button_TC_1_3.TabIndex = 987
        Me.Button_TC_1_3.Text = "Accept"
        Me.Button_TC_1_3.UseVisualStyleBackColor = True
        Me.Button_TC_1_3.Visible = False
        '
        'Label_TC_1_Min2
        '
        Me.Label_TC_1_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Min2.Location = New System.Drawing.Point(277, 6)
        Me.Label_TC_1_Min2.Name = "Label_TC_1_Min2"
        Me.Label_TC_1_Min2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min2.TabIndex = 992
        Me.Label_TC_1_Min2.Text = " "
        Me.Label_TC_1_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref2
        '
        Me.TextBox_TC_1_Ref2.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref2.Enabled = False
        Me.TextBox_TC_1_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref2.Location = New System.Drawing.Point(99, 3)
        Me.TextBox_TC_1_Ref2.Name = "TextBox_TC_1_Ref2"
        Me.TextBox_TC_1_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref2.TabIndex = 986
        Me.TextBox_TC_1_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Probe_
        '
        Me.Label_Probe_.AutoSize = True
        Me.Label_Probe_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Probe_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Probe_.Location = New System.Drawing.Point(19, 6)
        Me.Label_Probe_.Name = "Label_Probe_"
        Me.Label_Probe_.Size = New System.Drawing.Size(51, 17)
        Me.Label_Probe_.TabIndex = 38
        Me.Label_Probe_.Text = "Probe"
        '
        'Label_TC_1_Max2
        '
        Me.Label_TC_1_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Max2.Location = New System.Drawing.Point(150, 6)
        Me.Label_TC_1_Max2.Name = "Label_TC_1_Max2"
        Me.Label_TC_1_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max2.TabIndex = 991
        Me.Label_TC_1_Max2.Text = " "
        Me.Label_TC_1_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Result2
        '
        Me.Label_TC_1_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result2.Location = New System.Drawing.Point(336, 8)
        Me.Label_TC_1_Result2.Name = "Label_TC_1_Result2"
        Me.Label_TC_1_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result2.TabIndex = 989
        Me.Label_TC_1_Result2.Text = "      -"
        '
        'Label_TC_1_Con2
        '
        Me.Label_TC_1_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con2.Location = New System.Drawing.Point(222, 6)
        Me.Label_TC_1_Con2.Name = "Label_TC_1_Con2"
        Me.Label_TC_1_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con2.TabIndex = 988
        Me.Label_TC_1_Con2.Text = " "
        '
        'Panel_TC_1_Row2
        '
        Me.Panel_TC_1_Row2.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row2.Controls.Add(Me.Button_TC_1_2)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Min1)
        Me.Panel_TC_1_Row2.Controls.Add(Me.TextBox_TC_1_Ref1)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_Stack_)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Max1)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Result1)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Con1)
        Me.Panel_TC_1_Row2.Location = New System.Drawing.Point(15, 122)
        Me.Panel_TC_1_Row2.Name = "Panel_TC_1_Row2"
        Me.Panel_TC_1_Row2.Size = New System.Drawing.Size(471, 29)
        Me.Panel_TC_1_Row2.TabIndex = 1257
        '
        'Button_TC_1_2
        '
        Me.Button_TC_1_2.Location = New System.Drawing.Point(408, 2)
        Me.Button_TC_1_2.Name = "Button_TC_1_2"
        Me.Button_TC_1_2.Size = New System.Drawing.Size(55, 23)
        Me.Button_TC_1_2.TabIndex = 987
        Me.Button_TC_1_2.Text = "Accept"
        Me.Button_TC_1_2.UseVisualStyleBackColor = True
        Me.Button_TC_1_2.Visible = False
        '
        'Label_TC_1_Min1
        '
        Me.Label_TC_1_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min1.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Min1.Location = New System.Drawing.Point(277, 6)
        Me.Label_TC_1_Min1.Name = "Label_TC_1_Min1"
        Me.Label_TC_1_Min1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min1.TabIndex = 992
        Me.Label_TC_1_Min1.Text = " "
        Me.Label_TC_1_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref1
        '
        Me.TextBox_TC_1_Ref1.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref1.Enabled = False
        Me.TextBox_TC_1_Ref1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref1.Location = New System.Drawing.Point(99, 3)
        Me.TextBox_TC_1_Ref1.Name = "TextBox_TC_1_Ref1"
        Me.TextBox_TC_1_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref1.TabIndex = 986
        Me.TextBox_TC_1_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Stack_
        '
        Me.Label_Stack_.AutoSize = True
        Me.Label_Stack_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Stack_.Location = New System.Drawing.Point(19, 6)
        Me.Label_Stack_.Name = "Label_Stack_"
        Me.Label_Stack_.Size = New System.Drawing.Size(48, 17)
        Me.Label_Stack_.TabIndex = 29
        Me.Label_Stack_.Text = "Stack"
        '
        'Label_TC_1_Max1
        '
        Me.Label_TC_1_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max1.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Max1.Location = New System.Drawing.Point(150, 6)
        Me.Label_TC_1_Max1.Name = "Label_TC_1_Max1"
        Me.Label_TC_1_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max1.TabIndex = 991
        Me.Label_TC_1_Max1.Text = " "
        Me.Label_TC_1_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Result1
        '
        Me.Label_TC_1_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result1.Location = New System.Drawing.Point(336, 8)
        Me.Label_TC_1_Result1.Name = "Label_TC_1_Result1"
        Me.Label_TC_1_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result1.TabIndex = 989
        Me.Label_TC_1_Result1.Text = "      -"
        '
        'Label_TC_1_Con1
        '
        Me.Label_TC_1_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con1.Location = New System.Drawing.Point(222, 6)
        Me.Label_TC_1_Con1.Name = "Label_TC_1_Con1"
        Me.Label_TC_1_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con1.TabIndex = 988
        Me.Label_TC_1_Con1.Text = " "
        '
        'PictureBox_TC
        '
        Me.PictureBox_TC.Image = My.Resources.Resources.Check_Honeydew
        Me.PictureBox_TC.Location = New System.Drawing.Point(262, 3)
        Me.PictureBox_TC.Name = "PictureBox_TC"
        Me.PictureBox_TC.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_TC.TabIndex = 1255
        Me.PictureBox_TC.TabStop = False
        Me.PictureBox_TC.Visible = False
        '
        'TextBox_TC_Var_Max
        '
        Me.TextBox_TC_Var_Max.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_TC_Var_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Var_Max.Location = New System.Drawing.Point(438, 6)
        Me.TextBox_TC_Var_Max.Name = "TextBox_TC_Var_Max"
        Me.TextBox_TC_Var_Max.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_TC_Var_Max.TabIndex = 1215
        Me.TextBox_TC_Var_Max.Text = "1.5"
        Me.TextBox_TC_Var_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_Unit
        '
        Me.Label_TC_Unit.AutoSize = True
        Me.Label_TC_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_Unit.Location = New System.Drawing.Point(10, 30)
        Me.Label_TC_Unit.Name = "Label_TC_Unit"
        Me.Label_TC_Unit.Size = New System.Drawing.Size(38, 17)
        Me.Label_TC_Unit.TabIndex = 1254
        Me.Label_TC_Unit.Text = "(oF)"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(110, 60)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(55, 34)
        Me.Label60.TabIndex = 1230
        Me.Label60.Text = "Ref. Value"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(165, 67)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(55, 23)
        Me.Label61.TabIndex = 1228
        Me.Label61.Text = "(Max.)"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Black
        Me.Label62.Location = New System.Drawing.Point(293, 67)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(55, 23)
        Me.Label62.TabIndex = 1229
        Me.Label62.Text = "(Min.)"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(224, 57)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(69, 37)
        Me.Label63.TabIndex = 1227
        Me.Label63.Text = "Console Value"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(382, 59)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(55, 23)
        Me.Label13.TabIndex = 1253
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label14.Location = New System.Drawing.Point(113, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(299, 20)
        Me.Label14.TabIndex = 1252
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.DarkGreen
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label15.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label15.Location = New System.Drawing.Point(113, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(300, 20)
        Me.Label15.TabIndex = 1251
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label16.Location = New System.Drawing.Point(206, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 20)
        Me.Label16.TabIndex = 1250
        Me.Label16.Text = "Audit Pt. 1"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(795, 59)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 23)
        Me.Label8.TabIndex = 1249
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Blue
        Me.Label93.Location = New System.Drawing.Point(523, 60)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(55, 34)
        Me.Label93.TabIndex = 1244
        Me.Label93.Text = "Ref. Value"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Blue
        Me.Label124.Location = New System.Drawing.Point(637, 57)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(69, 37)
        Me.Label124.TabIndex = 1241
        Me.Label124.Text = "Console Value"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label12.Location = New System.Drawing.Point(526, 52)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(299, 20)
        Me.Label12.TabIndex = 1248
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.DarkGreen
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.DarkKhaki
        Me.Label10.Location = New System.Drawing.Point(526, 52)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(300, 20)
        Me.Label10.TabIndex = 1247
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(619, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 20)
        Me.Label9.TabIndex = 1246
        Me.Label9.Text = "Audit Pt. 2"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(578, 65)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(55, 23)
        Me.Label109.TabIndex = 1242
        Me.Label109.Text = "(Max.)"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label119
        '
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Black
        Me.Label119.Location = New System.Drawing.Point(706, 65)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(55, 23)
        Me.Label119.TabIndex = 1243
        Me.Label119.Text = "(Min.)"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_TC_Accept
        '
        Me.Button_TC_Accept.Location = New System.Drawing.Point(510, 5)
        Me.Button_TC_Accept.Name = "Button_TC_Accept"
        Me.Button_TC_Accept.Size = New System.Drawing.Size(55, 23)
        Me.Button_TC_Accept.TabIndex = 1231
        Me.Button_TC_Accept.Text = "Accept"
        Me.Button_TC_Accept.UseVisualStyleBackColor = True
        '
        'Label_TC_Unit_
        '
        Me.Label_TC_Unit_.AutoSize = True
        Me.Label_TC_Unit_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Unit_.ForeColor = System.Drawing.Color.Black
        Me.Label_TC_Unit_.Location = New System.Drawing.Point(471, 7)
        Me.Label_TC_Unit_.Name = "Label_TC_Unit_"
        Me.Label_TC_Unit_.Size = New System.Drawing.Size(34, 17)
        Me.Label_TC_Unit_.TabIndex = 1224
        Me.Label_TC_Unit_.Text = "(oF)"
        Me.Label_TC_Unit_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(291, 6)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(146, 21)
        Me.Label68.TabIndex = 1223
        Me.Label68.Text = "Maximum Variation: ±"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Thermo
        '
        Me.Label_Thermo.AutoSize = True
        Me.Label_Thermo.BackColor = System.Drawing.Color.Transparent
        Me.Label_Thermo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Thermo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Thermo.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Thermo.Location = New System.Drawing.Point(4, 4)
        Me.Label_Thermo.Name = "Label_Thermo"
        Me.Label_Thermo.Size = New System.Drawing.Size(255, 22)
        Me.Label_Thermo.TabIndex = 2
        Me.Label_Thermo.Text = "Thermocouples: 2 Points Audit"
        '
        'RadioButton_Enable_1
        '
        Me.RadioButton_Enable_1.AutoSize = True
        Me.RadioButton_Enable_1.BackColor = System.Drawing.Color.Blue
        Me.RadioButton_Enable_1.Checked = True
        Me.RadioButton_Enable_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Enable_1.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Enable_1.Location = New System.Drawing.Point(13, 1162)
        Me.RadioButton_Enable_1.Name = "RadioButton_Enable_1"
        Me.RadioButton_Enable_1.Size = New System.Drawing.Size(71, 21)
        Me.RadioButton_Enable_1.TabIndex = 1277
        Me.RadioButton_Enable_1.TabStop = True
        Me.RadioButton_Enable_1.Text = "Select"
        Me.RadioButton_Enable_1.UseVisualStyleBackColor = False
        '
        'RadioButton_Enable_3
        '
        Me.RadioButton_Enable_3.AutoSize = True
        Me.RadioButton_Enable_3.BackColor = System.Drawing.Color.Blue
        Me.RadioButton_Enable_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Enable_3.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Enable_3.Location = New System.Drawing.Point(13, 1625)
        Me.RadioButton_Enable_3.Name = "RadioButton_Enable_3"
        Me.RadioButton_Enable_3.Size = New System.Drawing.Size(71, 21)
        Me.RadioButton_Enable_3.TabIndex = 1279
        Me.RadioButton_Enable_3.Text = "Select"
        Me.RadioButton_Enable_3.UseVisualStyleBackColor = False
        '
        'RadioButton_Enable_2
        '
        Me.RadioButton_Enable_2.AutoSize = True
        Me.RadioButton_Enable_2.BackColor = System.Drawing.Color.Blue
        Me.RadioButton_Enable_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Enable_2.ForeColor = System.Drawing.Color.White
        Me.RadioButton_Enable_2.Location = New System.Drawing.Point(13, 1401)
        Me.RadioButton_Enable_2.Name = "RadioButton_Enable_2"
        Me.RadioButton_Enable_2.Size = New System.Drawing.Size(71, 21)
        Me.RadioButton_Enable_2.TabIndex = 1278
        Me.RadioButton_Enable_2.Text = "Select"
        Me.RadioButton_Enable_2.UseVisualStyleBackColor = False
        '
        'Panel_Delta_P
        '
        Me.Panel_Delta_P.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Delta_P.Controls.Add(Me.Label125)
        Me.Panel_Delta_P.Controls.Add(Me.Label1)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row8)
        Me.Panel_Delta_P.Controls.Add(Me.Label59)
        Me.Panel_Delta_P.Controls.Add(Me.Label65)
        Me.Panel_Delta_P.Controls.Add(Me.Label69)
        Me.Panel_Delta_P.Controls.Add(Me.Label70)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row14)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row13)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row12)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row11)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row10)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row9)
        Me.Panel_Delta_P.Controls.Add(Me.PictureBox_Del_P)
        Me.Panel_Delta_P.Controls.Add(Me.TextBox_Del_P_Var_Max)
        Me.Panel_Delta_P.Controls.Add(Me.Label_Delta_P_Unit)
        Me.Panel_Delta_P.Controls.Add(Me.Label_Delta_P_Unit2)
        Me.Panel_Delta_P.Controls.Add(Me.Button_Del_P_Accept)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row1)
        Me.Panel_Delta_P.Controls.Add(Me.Label118)
        Me.Panel_Delta_P.Controls.Add(Me.Label115)
        Me.Panel_Delta_P.Controls.Add(Me.Label116)
        Me.Panel_Delta_P.Controls.Add(Me.Label117)
        Me.Panel_Delta_P.Controls.Add(Me.Label36)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row7)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row6)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row5)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row4)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row3)
        Me.Panel_Delta_P.Controls.Add(Me.Panel_Del_P_Row2)
        Me.Panel_Delta_P.Controls.Add(Me.Label_Delta_P)
        Me.Panel_Delta_P.Location = New System.Drawing.Point(5, 412)
        Me.Panel_Delta_P.Name = "Panel_Delta_P"
        Me.Panel_Delta_P.Size = New System.Drawing.Size(920, 286)
        Me.Panel_Delta_P.TabIndex = 2
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Purple
        Me.Label125.Location = New System.Drawing.Point(527, 31)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(383, 17)
        Me.Label125.TabIndex = 1275
        Me.Label125.Text = ">> Connect to Reference Device on NEGATIVE side"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType(((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic) _
                    Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Purple
        Me.Label1.Location = New System.Drawing.Point(80, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(381, 17)
        Me.Label1.TabIndex = 1274
        Me.Label1.Text = ">> Connect to Reference Device on POSITIVE  side"
        '
        'Panel_Del_P_Row8
        '
        Me.Panel_Del_P_Row8.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row8.Controls.Add(Me.Button_Del_P8)
        Me.Panel_Del_P_Row8.Controls.Add(Me.Label_Del_P_Min8)
        Me.Panel_Del_P_Row8.Controls.Add(Me.TextBox_Del_P_Ref8)
        Me.Panel_Del_P_Row8.Controls.Add(Me.Label_Del_P_Max8)
        Me.Panel_Del_P_Row8.Controls.Add(Me.Label_Del_P_Con8)
        Me.Panel_Del_P_Row8.Controls.Add(Me.Label53)
        Me.Panel_Del_P_Row8.Controls.Add(Me.Label_Del_P_Result8)
        Me.Panel_Del_P_Row8.Location = New System.Drawing.Point(463, 84)
        Me.Panel_Del_P_Row8.Name = "Panel_Del_P_Row8"
        Me.Panel_Del_P_Row8.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row8.TabIndex = 1263
        '
        'Button_Del_P8
        '
        Me.Button_Del_P8.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P8.Name = "Button_Del_P8"
        Me.Button_Del_P8.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P8.TabIndex = 987
        Me.Button_Del_P8.Text = "Accept"
        Me.Button_Del_P8.UseVisualStyleBackColor = True
        Me.Button_Del_P8.Visible = False
        '
        'Label_Del_P_Min8
        '
        Me.Label_Del_P_Min8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min8.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min8.Location = New System.Drawing.Point(250, 5)
        Me.Label_Del_P_Min8.Name = "Label_Del_P_Min8"
        Me.Label_Del_P_Min8.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min8.TabIndex = 992
        Me.Label_Del_P_Min8.Text = " "
        Me.Label_Del_P_Min8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref8
        '
        Me.TextBox_Del_P_Ref8.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref8.Enabled = False
        Me.TextBox_Del_P_Ref8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref8.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref8.Name = "TextBox_Del_P_Ref8"
        Me.TextBox_Del_P_Ref8.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref8.TabIndex = 986
        Me.TextBox_Del_P_Ref8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max8
        '
        Me.Label_Del_P_Max8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max8.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max8.Location = New System.Drawing.Point(123, 5)
        Me.Label_Del_P_Max8.Name = "Label_Del_P_Max8"
        Me.Label_Del_P_Max8.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max8.TabIndex = 991
        Me.Label_Del_P_Max8.Text = " "
        Me.Label_Del_P_Max8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con8
        '
        Me.Label_Del_P_Con8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con8.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con8.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con8.Name = "Label_Del_P_Con8"
        Me.Label_Del_P_Con8.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con8.TabIndex = 988
        Me.Label_Del_P_Con8.Text = " "
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Teal
        Me.Label53.Location = New System.Drawing.Point(3, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(48, 17)
        Me.Label53.TabIndex = 990
        Me.Label53.Text = "Zero-"
        '
        'Label_Del_P_Result8
        '
        Me.Label_Del_P_Result8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result8.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result8.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result8.Name = "Label_Del_P_Result8"
        Me.Label_Del_P_Result8.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result8.TabIndex = 989
        Me.Label_Del_P_Result8.Text = "      -"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(532, 47)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(55, 37)
        Me.Label59.TabIndex = 1273
        Me.Label59.Text = "Ref. Value"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(587, 58)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(55, 23)
        Me.Label65.TabIndex = 1271
        Me.Label65.Text = "(Max.)"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Black
        Me.Label69.Location = New System.Drawing.Point(715, 58)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(55, 23)
        Me.Label69.TabIndex = 1272
        Me.Label69.Text = "(Min.)"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.Blue
        Me.Label70.Location = New System.Drawing.Point(646, 47)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(69, 37)
        Me.Label70.TabIndex = 1270
        Me.Label70.Text = "Console Value"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel_Del_P_Row14
        '
        Me.Panel_Del_P_Row14.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row14.Controls.Add(Me.Button_Del_P14)
        Me.Panel_Del_P_Row14.Controls.Add(Me.Label_Del_P_Min14)
        Me.Panel_Del_P_Row14.Controls.Add(Me.TextBox_Del_P_Ref14)
        Me.Panel_Del_P_Row14.Controls.Add(Me.Label_Del_P_Max14)
        Me.Panel_Del_P_Row14.Controls.Add(Me.Label_Del_P_Con14)
        Me.Panel_Del_P_Row14.Controls.Add(Me.Label76)
        Me.Panel_Del_P_Row14.Controls.Add(Me.Label_Del_P_Result14)
        Me.Panel_Del_P_Row14.Location = New System.Drawing.Point(463, 252)
        Me.Panel_Del_P_Row14.Name = "Panel_Del_P_Row14"
        Me.Panel_Del_P_Row14.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row14.TabIndex = 1269
        '
        'Button_Del_P14
        '
        Me.Button_Del_P14.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P14.Name = "Button_Del_P14"
        Me.Button_Del_P14.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P14.TabIndex = 987
        Me.Button_Del_P14.Text = "Accept"
        Me.Button_Del_P14.UseVisualStyleBackColor = True
        Me.Button_Del_P14.Visible = False
        '
        'Label_Del_P_Min14
        '
        Me.Label_Del_P_Min14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min14.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min14.Location = New System.Drawing.Point(250, 5)
        Me.Label_Del_P_Min14.Name = "Label_Del_P_Min14"
        Me.Label_Del_P_Min14.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min14.TabIndex = 992
        Me.Label_Del_P_Min14.Text = " "
        Me.Label_Del_P_Min14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref14
        '
        Me.TextBox_Del_P_Ref14.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref14.Enabled = False
        Me.TextBox_Del_P_Ref14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref14.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref14.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref14.Name = "TextBox_Del_P_Ref14"
        Me.TextBox_Del_P_Ref14.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref14.TabIndex = 986
        Me.TextBox_Del_P_Ref14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max14
        '
        Me.Label_Del_P_Max14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max14.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max14.Location = New System.Drawing.Point(123, 5)
        Me.Label_Del_P_Max14.Name = "Label_Del_P_Max14"
        Me.Label_Del_P_Max14.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max14.TabIndex = 991
        Me.Label_Del_P_Max14.Text = " "
        Me.Label_Del_P_Max14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con14
        '
        Me.Label_Del_P_Con14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con14.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con14.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con14.Name = "Label_Del_P_Con14"
        Me.Label_Del_P_Con14.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con14.TabIndex = 988
        Me.Label_Del_P_Con14.Text = " "
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Teal
        Me.Label76.Location = New System.Drawing.Point(3, 5)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(52, 17)
        Me.Label76.TabIndex = 990
        Me.Label76.Text = "(-) Hi-"
        '
        'Label_Del_P_Result14
        '
        Me.Label_Del_P_Result14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result14.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result14.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result14.Name = "Label_Del_P_Result14"
        Me.Label_Del_P_Result14.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result14.TabIndex = 989
        Me.Label_Del_P_Result14.Text = "      -"
        '
        'Panel_Del_P_Row13
        '
        Me.Panel_Del_P_Row13.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row13.Controls.Add(Me.Button_Del_P13)
        Me.Panel_Del_P_Row13.Controls.Add(Me.Label_Del_P_Min13)
        Me.Panel_Del_P_Row13.Controls.Add(Me.TextBox_Del_P_Ref13)
        Me.Panel_Del_P_Row13.Controls.Add(Me.Label_Del_P_Max13)
        Me.Panel_Del_P_Row13.Controls.Add(Me.Label_Del_P_Con13)
        Me.Panel_Del_P_Row13.Controls.Add(Me.Label88)
        Me.Panel_Del_P_Row13.Controls.Add(Me.Label_Del_P_Result13)
        Me.Panel_Del_P_Row13.Location = New System.Drawing.Point(463, 224)
        Me.Panel_Del_P_Row13.Name = "Panel_Del_P_Row13"
        Me.Panel_Del_P_Row13.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row13.TabIndex = 1268
        '
        'Button_Del_P13
        '
        Me.Button_Del_P13.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P13.Name = "Button_Del_P13"
    End Sub
End Class
