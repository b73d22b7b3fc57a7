Partial Class Audit_Print
    Inherits System.Windows.Forms.Form

    'REQUIRED BY THE WINDOWS FORM DESIGNER
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label_TC_2_Max4
        '
        Me.Label_TC_2_Max4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Max4.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max4.Name = "Label_TC_2_Max4"
        Me.Label_TC_2_Max4.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max4.TabIndex = 991
        Me.Label_TC_2_Max4.Text = " "
        Me.Label_TC_2_Max4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con4
        '
        Me.Label_TC_2_Con4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con4.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con4.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con4.Name = "Label_TC_2_Con4"
        Me.Label_TC_2_Con4.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con4.TabIndex = 988
        Me.Label_TC_2_Con4.Text = " "
        '
        'Label_TC_2_Result4
        '
        Me.Label_TC_2_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result4.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result4.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result4.Name = "Label_TC_2_Result4"
        Me.Label_TC_2_Result4.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result4.TabIndex = 989
        Me.Label_TC_2_Result4.Text = "      -"
        '
        'Panel_TC_2_Row3
        '
        Me.Panel_TC_2_Row3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row3.Controls.Add(Me.Label_TC_2_Min3)
        Me.Panel_TC_2_Row3.Controls.Add(Me.TextBox_TC_2_Ref3)
        Me.Panel_TC_2_Row3.Controls.Add(Me.Label_TC_2_Max3)
        Me.Panel_TC_2_Row3.Controls.Add(Me.Label_TC_2_Con3)
        Me.Panel_TC_2_Row3.Controls.Add(Me.Label_TC_2_Result3)
        Me.Panel_TC_2_Row3.Location = New System.Drawing.Point(426, 134)
        Me.Panel_TC_2_Row3.Name = "Panel_TC_2_Row3"
        Me.Panel_TC_2_Row3.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row3.TabIndex = 1235
        '
        'Label_TC_2_Min3
        '
        Me.Label_TC_2_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min3.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Min3.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min3.Name = "Label_TC_2_Min3"
        Me.Label_TC_2_Min3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min3.TabIndex = 992
        Me.Label_TC_2_Min3.Text = " "
        Me.Label_TC_2_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref3
        '
        Me.TextBox_TC_2_Ref3.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref3.Enabled = False
        Me.TextBox_TC_2_Ref3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref3.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref3.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref3.Name = "TextBox_TC_2_Ref3"
        Me.TextBox_TC_2_Ref3.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref3.TabIndex = 986
        Me.TextBox_TC_2_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max3
        '
        Me.Label_TC_2_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Max3.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Max3.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max3.Name = "Label_TC_2_Max3"
        Me.Label_TC_2_Max3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max3.TabIndex = 991
        Me.Label_TC_2_Max3.Text = " "
        Me.Label_TC_2_Max3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con3
        '
        Me.Label_TC_2_Con3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con3.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con3.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con3.Name = "Label_TC_2_Con3"
        Me.Label_TC_2_Con3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con3.TabIndex = 988
        Me.Label_TC_2_Con3.Text = " "
        '
        'Label_TC_2_Result3
        '
        Me.Label_TC_2_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result3.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result3.Name = "Label_TC_2_Result3"
        Me.Label_TC_2_Result3.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result3.TabIndex = 989
        Me.Label_TC_2_Result3.Text = "      -"
        '
        'Panel_TC_2_Row2
        '
        Me.Panel_TC_2_Row2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row2.Controls.Add(Me.Label_TC_2_Min2)
        Me.Panel_TC_2_Row2.Controls.Add(Me.TextBox_TC_2_Ref2)
        Me.Panel_TC_2_Row2.Controls.Add(Me.Label_TC_2_Max2)
        Me.Panel_TC_2_Row2.Controls.Add(Me.Label_TC_2_Con2)
        Me.Panel_TC_2_Row2.Controls.Add(Me.Label_TC_2_Result2)
        Me.Panel_TC_2_Row2.Location = New System.Drawing.Point(426, 106)
        Me.Panel_TC_2_Row2.Name = "Panel_TC_2_Row2"
        Me.Panel_TC_2_Row2.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row2.TabIndex = 1234
        '
        'Label_TC_2_Min2
        '
        Me.Label_TC_2_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Min2.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min2.Name = "Label_TC_2_Min2"
        Me.Label_TC_2_Min2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min2.TabIndex = 992
        Me.Label_TC_2_Min2.Text = " "
        Me.Label_TC_2_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref2
        '
        Me.TextBox_TC_2_Ref2.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref2.Enabled = False
        Me.TextBox_TC_2_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref2.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref2.Name = "TextBox_TC_2_Ref2"
        Me.TextBox_TC_2_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref2.TabIndex = 986
        Me.TextBox_TC_2_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max2
        '
        Me.Label_TC_2_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Max2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Max2.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max2.Name = "Label_TC_2_Max2"
        Me.Label_TC_2_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max2.TabIndex = 991
        Me.Label_TC_2_Max2.Text = " "
        Me.Label_TC_2_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con2
        '
        Me.Label_TC_2_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con2.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con2.Name = "Label_TC_2_Con2"
        Me.Label_TC_2_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con2.TabIndex = 988
        Me.Label_TC_2_Con2.Text = " "
        '
        'Label_TC_2_Result2
        '
        Me.Label_TC_2_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result2.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result2.Name = "Label_TC_2_Result2"
        Me.Label_TC_2_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result2.TabIndex = 989
        Me.Label_TC_2_Result2.Text = "      -"
        '
        'Panel_TC_1_Row8
        '
        Me.Panel_TC_1_Row8.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row8.Controls.Add(Me.Label_TC_1_Min8)
        Me.Panel_TC_1_Row8.Controls.Add(Me.TextBox_TC_1_Ref8)
        Me.Panel_TC_1_Row8.Controls.Add(Me.Label_TC_1_Max8)
        Me.Panel_TC_1_Row8.Controls.Add(Me.Label_TC_1_Con8)
        Me.Panel_TC_1_Row8.Controls.Add(Me.Label_TC_1_Result8)
        Me.Panel_TC_1_Row8.Controls.Add(Me.Label_Extra_)
        Me.Panel_TC_1_Row8.Location = New System.Drawing.Point(8, 274)
        Me.Panel_TC_1_Row8.Name = "Panel_TC_1_Row8"
        Me.Panel_TC_1_Row8.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row8.TabIndex = 1232
        '
        'Label_TC_1_Min8
        '
        Me.Label_TC_1_Min8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Min8.Location = New System.Drawing.Point(277, 5)
        Me.Label_TC_1_Min8.Name = "Label_TC_1_Min8"
        Me.Label_TC_1_Min8.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min8.TabIndex = 992
        Me.Label_TC_1_Min8.Text = " "
        Me.Label_TC_1_Min8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref8
        '
        Me.TextBox_TC_1_Ref8.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref8.Enabled = False
        Me.TextBox_TC_1_Ref8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref8.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref8.Name = "TextBox_TC_1_Ref8"
        Me.TextBox_TC_1_Ref8.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref8.TabIndex = 986
        Me.TextBox_TC_1_Ref8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max8
        '
        Me.Label_TC_1_Max8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Max8.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max8.Name = "Label_TC_1_Max8"
        Me.Label_TC_1_Max8.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max8.TabIndex = 991
        Me.Label_TC_1_Max8.Text = " "
        Me.Label_TC_1_Max8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con8
        '
        Me.Label_TC_1_Con8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con8.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con8.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con8.Name = "Label_TC_1_Con8"
        Me.Label_TC_1_Con8.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con8.TabIndex = 988
        Me.Label_TC_1_Con8.Text = " "
        '
        'Label_TC_1_Result8
        '
        Me.Label_TC_1_Result8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result8.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result8.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result8.Name = "Label_TC_1_Result8"
        Me.Label_TC_1_Result8.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result8.TabIndex = 989
        Me.Label_TC_1_Result8.Text = "      -"
        '
        'Label_Extra_
        '
        Me.Label_Extra_.AutoSize = True
        Me.Label_Extra_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Extra_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Extra_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Extra_.Location = New System.Drawing.Point(19, 5)
        Me.Label_Extra_.Name = "Label_Extra_"
        Me.Label_Extra_.Size = New System.Drawing.Size(43, 16)
        Me.Label_Extra_.TabIndex = 7
        Me.Label_Extra_.Text = "Extra"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(475, 13)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(21, 17)
        Me.Label67.TabIndex = 1224
        Me.Label67.Text = "%"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(291, 12)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(146, 21)
        Me.Label68.TabIndex = 1223
        Me.Label68.Text = "Maximum Variation: ±"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TC_1_Row7
        '
        Me.Panel_TC_1_Row7.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row7.Controls.Add(Me.Label_TC_1_Min7)
        Me.Panel_TC_1_Row7.Controls.Add(Me.TextBox_TC_1_Ref7)
        Me.Panel_TC_1_Row7.Controls.Add(Me.Label_TC_1_Max7)
        Me.Panel_TC_1_Row7.Controls.Add(Me.Label_TC_1_Con7)
        Me.Panel_TC_1_Row7.Controls.Add(Me.Label_TC_1_Result7)
        Me.Panel_TC_1_Row7.Controls.Add(Me.Label_DGM_)
        Me.Panel_TC_1_Row7.Location = New System.Drawing.Point(8, 246)
        Me.Panel_TC_1_Row7.Name = "Panel_TC_1_Row7"
        Me.Panel_TC_1_Row7.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row7.TabIndex = 1222
        '
        'Label_TC_1_Min7
        '
        Me.Label_TC_1_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min7.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Min7.Location = New System.Drawing.Point(277, 5)
        Me.Label_TC_1_Min7.Name = "Label_TC_1_Min7"
        Me.Label_TC_1_Min7.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min7.TabIndex = 992
        Me.Label_TC_1_Min7.Text = " "
        Me.Label_TC_1_Min7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref7
        '
        Me.TextBox_TC_1_Ref7.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref7.Enabled = False
        Me.TextBox_TC_1_Ref7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref7.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref7.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref7.Name = "TextBox_TC_1_Ref7"
        Me.TextBox_TC_1_Ref7.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref7.TabIndex = 986
        Me.TextBox_TC_1_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max7
        '
        Me.Label_TC_1_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max7.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Max7.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max7.Name = "Label_TC_1_Max7"
        Me.Label_TC_1_Max7.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max7.TabIndex = 991
        Me.Label_TC_1_Max7.Text = " "
        Me.Label_TC_1_Max7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con7
        '
        Me.Label_TC_1_Con7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con7.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con7.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con7.Name = "Label_TC_1_Con7"
        Me.Label_TC_1_Con7.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con7.TabIndex = 988
        Me.Label_TC_1_Con7.Text = " "
        '
        'Label_TC_1_Result7
        '
        Me.Label_TC_1_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result7.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result7.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result7.Name = "Label_TC_1_Result7"
        Me.Label_TC_1_Result7.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result7.TabIndex = 989
        Me.Label_TC_1_Result7.Text = "      -"
        '
        'Label_DGM_
        '
        Me.Label_DGM_.AutoSize = True
        Me.Label_DGM_.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_.ForeColor = System.Drawing.Color.Purple
        Me.Label_DGM_.Location = New System.Drawing.Point(19, 5)
        Me.Label_DGM_.Name = "Label_DGM_"
        Me.Label_DGM_.Size = New System.Drawing.Size(42, 16)
        Me.Label_DGM_.TabIndex = 60
        Me.Label_DGM_.Text = "DGM"
        '
        'Panel_TC_1_Row6
        '
        Me.Panel_TC_1_Row6.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row6.Controls.Add(Me.Label_TC_1_Min6)
        Me.Panel_TC_1_Row6.Controls.Add(Me.TextBox_TC_1_Ref6)
        Me.Panel_TC_1_Row6.Controls.Add(Me.Label_TC_1_Max6)
        Me.Panel_TC_1_Row6.Controls.Add(Me.Label_TC_1_Con6)
        Me.Panel_TC_1_Row6.Controls.Add(Me.Label_TC_1_Result6)
        Me.Panel_TC_1_Row6.Controls.Add(Me.Label_Aux_)
        Me.Panel_TC_1_Row6.Location = New System.Drawing.Point(8, 218)
        Me.Panel_TC_1_Row6.Name = "Panel_TC_1_Row6"
        Me.Panel_TC_1_Row6.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row6.TabIndex = 1221
        '
        'Label_TC_1_Min6
        '
        Me.Label_TC_1_Min6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Min6.Location = New System.Drawing.Point(277, 5)
        Me.Label_TC_1_Min6.Name = "Label_TC_1_Min6"
        Me.Label_TC_1_Min6.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min6.TabIndex = 992
        Me.Label_TC_1_Min6.Text = " "
        Me.Label_TC_1_Min6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref6
        '
        Me.TextBox_TC_1_Ref6.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref6.Enabled = False
        Me.TextBox_TC_1_Ref6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref6.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref6.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref6.Name = "TextBox_TC_1_Ref6"
        Me.TextBox_TC_1_Ref6.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref6.TabIndex = 986
        Me.TextBox_TC_1_Ref6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max6
        '
        Me.Label_TC_1_Max6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Max6.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max6.Name = "Label_TC_1_Max6"
        Me.Label_TC_1_Max6.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max6.TabIndex = 991
        Me.Label_TC_1_Max6.Text = " "
        Me.Label_TC_1_Max6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con6
        '
        Me.Label_TC_1_Con6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con6.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con6.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con6.Name = "Label_TC_1_Con6"
        Me.Label_TC_1_Con6.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con6.TabIndex = 988
        Me.Label_TC_1_Con6.Text = " "
        '
        'Label_TC_1_Result6
        '
        Me.Label_TC_1_Result6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result6.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result6.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result6.Name = "Label_TC_1_Result6"
        Me.Label_TC_1_Result6.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result6.TabIndex = 989
        Me.Label_TC_1_Result6.Text = "      -"
        '
        'Label_Aux_
        '
        Me.Label_Aux_.AutoSize = True
        Me.Label_Aux_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Aux_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Aux_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Aux_.Location = New System.Drawing.Point(19, 5)
        Me.Label_Aux_.Name = "Label_Aux_"
        Me.Label_Aux_.Size = New System.Drawing.Size(34, 17)
        Me.Label_Aux_.TabIndex = 28
        Me.Label_Aux_.Text = "Aux"
        '
        'Panel_TC_1_Row5
        '
        Me.Panel_TC_1_Row5.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row5.Controls.Add(Me.Label58)
        Me.Panel_TC_1_Row5.Controls.Add(Me.Label_TC_1_Min5)
        Me.Panel_TC_1_Row5.Controls.Add(Me.TextBox_TC_1_Ref5)
        Me.Panel_TC_1_Row5.Controls.Add(Me.Label_TC_1_Max5)
        Me.Panel_TC_1_Row5.Controls.Add(Me.Label_TC_1_Con5)
        Me.Panel_TC_1_Row5.Controls.Add(Me.Label_TC_1_Result5)
        Me.Panel_TC_1_Row5.Location = New System.Drawing.Point(8, 190)
        Me.Panel_TC_1_Row5.Name = "Panel_TC_1_Row5"
        Me.Panel_TC_1_Row5.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row5.TabIndex = 1220
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Purple
        Me.Label58.Location = New System.Drawing.Point(19, 5)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(33, 16)
        Me.Label58.TabIndex = 1233
        Me.Label58.Text = "Exit"
        '
        'Label_TC_1_Min5
        '
        Me.Label_TC_1_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min5.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Min5.Location = New System.Drawing.Point(277, 5)
        Me.Label_TC_1_Min5.Name = "Label_TC_1_Min5"
        Me.Label_TC_1_Min5.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min5.TabIndex = 992
        Me.Label_TC_1_Min5.Text = " "
        Me.Label_TC_1_Min5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref5
        '
        Me.TextBox_TC_1_Ref5.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref5.Enabled = False
        Me.TextBox_TC_1_Ref5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref5.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref5.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref5.Name = "TextBox_TC_1_Ref5"
        Me.TextBox_TC_1_Ref5.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref5.TabIndex = 986
        Me.TextBox_TC_1_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max5
        '
        Me.Label_TC_1_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max5.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Max5.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max5.Name = "Label_TC_1_Max5"
        Me.Label_TC_1_Max5.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max5.TabIndex = 991
        Me.Label_TC_1_Max5.Text = " "
        Me.Label_TC_1_Max5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con5
        '
        Me.Label_TC_1_Con5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con5.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con5.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con5.Name = "Label_TC_1_Con5"
        Me.Label_TC_1_Con5.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con5.TabIndex = 988
        Me.Label_TC_1_Con5.Text = " "
        '
        'Label_TC_1_Result5
        '
        Me.Label_TC_1_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result5.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result5.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result5.Name = "Label_TC_1_Result5"
        Me.Label_TC_1_Result5.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result5.TabIndex = 989
        Me.Label_TC_1_Result5.Text = "      -"
        '
        'Panel_TC_1_Row4
        '
        Me.Panel_TC_1_Row4.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Min4)
        Me.Panel_TC_1_Row4.Controls.Add(Me.TextBox_TC_1_Ref4)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Max4)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Con4)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_TC_1_Result4)
        Me.Panel_TC_1_Row4.Controls.Add(Me.Label_Filter_)
        Me.Panel_TC_1_Row4.Location = New System.Drawing.Point(8, 162)
        Me.Panel_TC_1_Row4.Name = "Panel_TC_1_Row4"
        Me.Panel_TC_1_Row4.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row4.TabIndex = 1219
        '
        'Label_TC_1_Min4
        '
        Me.Label_TC_1_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Min4.Location = New System.Drawing.Point(277, 5)
        Me.Label_TC_1_Min4.Name = "Label_TC_1_Min4"
        Me.Label_TC_1_Min4.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Min4.TabIndex = 992
        Me.Label_TC_1_Min4.Text = " "
        Me.Label_TC_1_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref4
        '
        Me.TextBox_TC_1_Ref4.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_1_Ref4.Enabled = False
        Me.TextBox_TC_1_Ref4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_1_Ref4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_1_Ref4.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref4.Name = "TextBox_TC_1_Ref4"
        Me.TextBox_TC_1_Ref4.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref4.TabIndex = 986
        Me.TextBox_TC_1_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        'Label_Filter_
        '
        Me.Label_Filter_.AutoSize = True
        Me.Label_Filter_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Filter_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Filter_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Filter_.Location = New System.Drawing.Point(19, 5)
        Me.Label_Filter_.Name = "Label_Filter_"
        Me.Label_Filter_.Size = New System.Drawing.Size(45, 17)
        Me.Label_Filter_.TabIndex = 46
        Me.Label_Filter_.Text = "Filter"
        '
        'Panel_TC_1_Row3
        '
        Me.Panel_TC_1_Row3.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Min3)
        Me.Panel_TC_1_Row3.Controls.Add(Me.TextBox_TC_1_Ref3)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Max3)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Con3)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_TC_1_Result3)
        Me.Panel_TC_1_Row3.Controls.Add(Me.Label_Oven_)
        Me.Panel_TC_1_Row3.Location = New System.Drawing.Point(8, 134)
        Me.Panel_TC_1_Row3.Name = "Panel_TC_1_Row3"
        Me.Panel_TC_1_Row3.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row3.TabIndex = 1218
        '
        'Label_TC_1_Min3
        '
        Me.Label_TC_1_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min3.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Min3.Location = New System.Drawing.Point(277, 5)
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
        Me.TextBox_TC_1_Ref3.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref3.Name = "TextBox_TC_1_Ref3"
        Me.TextBox_TC_1_Ref3.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref3.TabIndex = 986
        Me.TextBox_TC_1_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max3
        '
        Me.Label_TC_1_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max3.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Max3.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max3.Name = "Label_TC_1_Max3"
        Me.Label_TC_1_Max3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max3.TabIndex = 991
        Me.Label_TC_1_Max3.Text = " "
        Me.Label_TC_1_Max3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con3
        '
        Me.Label_TC_1_Con3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con3.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con3.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con3.Name = "Label_TC_1_Con3"
        Me.Label_TC_1_Con3.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con3.TabIndex = 988
        Me.Label_TC_1_Con3.Text = " "
        '
        'Label_TC_1_Result3
        '
        Me.Label_TC_1_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result3.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result3.Name = "Label_TC_1_Result3"
        Me.Label_TC_1_Result3.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result3.TabIndex = 989
        Me.Label_TC_1_Result3.Text = "      -"
        '
        'Label_Oven_
        '
        Me.Label_Oven_.AutoSize = True
        Me.Label_Oven_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Oven_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Oven_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Oven_.Location = New System.Drawing.Point(19, 5)
        Me.Label_Oven_.Name = "Label_Oven_"
        Me.Label_Oven_.Size = New System.Drawing.Size(46, 17)
        Me.Label_Oven_.TabIndex = 42
        Me.Label_Oven_.Text = "Oven"
        '
        'Panel_TC_1_Row2
        '
        Me.Panel_TC_1_Row2.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Min2)
        Me.Panel_TC_1_Row2.Controls.Add(Me.TextBox_TC_1_Ref2)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Max2)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Con2)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_TC_1_Result2)
        Me.Panel_TC_1_Row2.Controls.Add(Me.Label_Probe_)
        Me.Panel_TC_1_Row2.Location = New System.Drawing.Point(8, 106)
        Me.Panel_TC_1_Row2.Name = "Panel_TC_1_Row2"
        Me.Panel_TC_1_Row2.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row2.TabIndex = 1217
        '
        'Label_TC_1_Min2
        '
        Me.Label_TC_1_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Min2.Location = New System.Drawing.Point(277, 5)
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
        Me.TextBox_TC_1_Ref2.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref2.Name = "TextBox_TC_1_Ref2"
        Me.TextBox_TC_1_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref2.TabIndex = 986
        Me.TextBox_TC_1_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max2
        '
        Me.Label_TC_1_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_1_Max2.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max2.Name = "Label_TC_1_Max2"
        Me.Label_TC_1_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max2.TabIndex = 991
        Me.Label_TC_1_Max2.Text = " "
        Me.Label_TC_1_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con2
        '
        Me.Label_TC_1_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con2.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con2.Name = "Label_TC_1_Con2"
        Me.Label_TC_1_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con2.TabIndex = 988
        Me.Label_TC_1_Con2.Text = " "
        '
        'Label_TC_1_Result2
        '
        Me.Label_TC_1_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result2.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result2.Name = "Label_TC_1_Result2"
        Me.Label_TC_1_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result2.TabIndex = 989
        Me.Label_TC_1_Result2.Text = "      -"
        '
        'Label_Probe_
        '
        Me.Label_Probe_.AutoSize = True
        Me.Label_Probe_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Probe_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Probe_.Location = New System.Drawing.Point(19, 5)
        Me.Label_Probe_.Name = "Label_Probe_"
        Me.Label_Probe_.Size = New System.Drawing.Size(51, 17)
        Me.Label_Probe_.TabIndex = 38
        Me.Label_Probe_.Text = "Probe"
        '
        'Label_Thermo
        '
        Me.Label_Thermo.AutoSize = True
        Me.Label_Thermo.BackColor = System.Drawing.Color.Transparent
        Me.Label_Thermo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Thermo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Thermo.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Thermo.Location = New System.Drawing.Point(9, 9)
        Me.Label_Thermo.Name = "Label_Thermo"
        Me.Label_Thermo.Size = New System.Drawing.Size(255, 22)
        Me.Label_Thermo.TabIndex = 2
        Me.Label_Thermo.Text = "Thermocouples: 2 Points Audit"
        '
        'Panel_Del_P
        '
        Me.Panel_Del_P.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel_Del_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P.Controls.Add(Me.Panel_Del_P_Row1)
        Me.Panel_Del_P.Controls.Add(Me.Label36)
        Me.Panel_Del_P.Controls.Add(Me.PictureBox_Del_P)
        Me.Panel_Del_P.Controls.Add(Me.TextBox_Del_P_Var_Max)
        Me.Panel_Del_P.Controls.Add(Me.Label_Delta_P_Unit)
        Me.Panel_Del_P.Controls.Add(Me.Label_Delta_P_Unit2)
        Me.Panel_Del_P.Controls.Add(Me.Label118)
        Me.Panel_Del_P.Controls.Add(Me.Label115)
        Me.Panel_Del_P.Controls.Add(Me.Label116)
        Me.Panel_Del_P.Controls.Add(Me.Label117)
        Me.Panel_Del_P.Controls.Add(Me.Panel_Del_P_Row7)
        Me.Panel_Del_P.Controls.Add(Me.Panel_Del_P_Row6)
        Me.Panel_Del_P.Controls.Add(Me.Panel_Del_P_Row5)
        Me.Panel_Del_P.Controls.Add(Me.Panel_Del_P_Row4)
        Me.Panel_Del_P.Controls.Add(Me.Panel_Del_P_Row3)
        Me.Panel_Del_P.Controls.Add(Me.Panel_Del_P_Row2)
        Me.Panel_Del_P.Controls.Add(Me.Label_Delta_P)
        Me.Panel_Del_P.Location = New System.Drawing.Point(805, 109)
        Me.Panel_Del_P.Name = "Panel_Del_P"
        Me.Panel_Del_P.Size = New System.Drawing.Size(424, 252)
        Me.Panel_Del_P.TabIndex = 2
        '
        'Panel_Del_P_Row1
        '
        Me.Panel_Del_P_Row1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Min1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.TextBox_Del_P_Ref1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Max1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Con1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label19)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Result1)
        Me.Panel_Del_P_Row1.Location = New System.Drawing.Point(5, 50)
        Me.Panel_Del_P_Row1.Name = "Panel_Del_P_Row1"
        Me.Panel_Del_P_Row1.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_P_Row1.TabIndex = 993
        '
        'Label_Del_P_Min1
        '
        Me.Label_Del_P_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min1.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min1.Name = "Label_Del_P_Min1"
        Me.Label_Del_P_Min1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min1.TabIndex = 992
        Me.Label_Del_P_Min1.Text = " "
        Me.Label_Del_P_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref1
        '
        Me.TextBox_Del_P_Ref1.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref1.Enabled = False
        Me.TextBox_Del_P_Ref1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref1.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref1.Name = "TextBox_Del_P_Ref1"
        Me.TextBox_Del_P_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref1.TabIndex = 986
        Me.TextBox_Del_P_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max1
        '
        Me.Label_Del_P_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max1.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max1.Name = "Label_Del_P_Max1"
        Me.Label_Del_P_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max1.TabIndex = 991
        Me.Label_Del_P_Max1.Text = " "
        Me.Label_Del_P_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con1
        '
        Me.Label_Del_P_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con1.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con1.Name = "Label_Del_P_Con1"
        Me.Label_Del_P_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con1.TabIndex = 988
        Me.Label_Del_P_Con1.Text = " "
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Teal
        Me.Label19.Location = New System.Drawing.Point(14, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 17)
        Me.Label19.TabIndex = 990
        Me.Label19.Text = "Zero+"
        '
        'Label_Del_P_Result1
        '
        Me.Label_Del_P_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result1.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result1.Name = "Label_Del_P_Result1"
        Me.Label_Del_P_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result1.TabIndex = 989
        Me.Label_Del_P_Result1.Text = "      -"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(158, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(146, 21)
        Me.Label36.TabIndex = 1000
        Me.Label36.Text = "Maximum Variation: ±"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_Del_P
        '
        Me.PictureBox_Del_P.Image = My.Resources.Resources.Check_AntiqueWhite
        Me.PictureBox_Del_P.Location = New System.Drawing.Point(79, 2)
        Me.PictureBox_Del_P.Name = "PictureBox_Del_P"
        Me.PictureBox_Del_P.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Del_P.TabIndex = 1261
        Me.PictureBox_Del_P.TabStop = False
        Me.PictureBox_Del_P.Visible = False
    End Sub
End Class
