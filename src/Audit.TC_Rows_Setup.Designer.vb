Partial Class Audit
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label_Aux_
        '
        Label_Aux_.TabIndex = 28
        Label_Aux_.Text = "Aux"
        '
        'Label_TC_1_Result6
        '
        Label_TC_1_Result6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Result6.ForeColor = System.Drawing.Color.Green
        Label_TC_1_Result6.Location = New System.Drawing.Point(336, 8)
        Label_TC_1_Result6.Name = "Label_TC_1_Result6"
        Label_TC_1_Result6.Size = New System.Drawing.Size(56, 13)
        Label_TC_1_Result6.TabIndex = 989
        Label_TC_1_Result6.Text = "      -"
        '
        'Label_TC_1_Con6
        '
        Label_TC_1_Con6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Con6.ForeColor = System.Drawing.Color.Blue
        Label_TC_1_Con6.Location = New System.Drawing.Point(222, 6)
        Label_TC_1_Con6.Name = "Label_TC_1_Con6"
        Label_TC_1_Con6.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Con6.TabIndex = 988
        Label_TC_1_Con6.Text = " "
        '
        'Label_TC_1_Max6
        '
        Label_TC_1_Max6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Max6.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_1_Max6.Location = New System.Drawing.Point(150, 6)
        Label_TC_1_Max6.Name = "Label_TC_1_Max6"
        Label_TC_1_Max6.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Max6.TabIndex = 991
        Label_TC_1_Max6.Text = " "
        Label_TC_1_Max6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_TC_2_Row8
        '
        Panel_TC_2_Row8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Panel_TC_2_Row8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_2_Row8.Controls.Add(Button_TC_2_8)
        Panel_TC_2_Row8.Controls.Add(Label_TC_2_Min7)
        Panel_TC_2_Row8.Controls.Add(TextBox_TC_2_Ref7)
        Panel_TC_2_Row8.Controls.Add(Label_TC_2_Result7)
        Panel_TC_2_Row8.Controls.Add(Label_TC_2_Max7)
        Panel_TC_2_Row8.Controls.Add(Label_TC_2_Con7)
        Panel_TC_2_Row8.Location = New System.Drawing.Point(485, 290)
        Panel_TC_2_Row8.Name = "Panel_TC_2_Row8"
        Panel_TC_2_Row8.Size = New System.Drawing.Size(419, 29)
        Panel_TC_2_Row8.TabIndex = 1271
        '
        'Button_TC_2_8
        '
        Button_TC_2_8.Location = New System.Drawing.Point(355, 2)
        Button_TC_2_8.Name = "Button_TC_2_8"
        Button_TC_2_8.Size = New System.Drawing.Size(55, 23)
        Button_TC_2_8.TabIndex = 987
        Button_TC_2_8.Text = "Accept"
        Button_TC_2_8.UseVisualStyleBackColor = True
        Button_TC_2_8.Visible = False
        '
        'Label_TC_2_Min7
        '
        Label_TC_2_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Min7.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Min7.Location = New System.Drawing.Point(224, 6)
        Label_TC_2_Min7.Name = "Label_TC_2_Min7"
        Label_TC_2_Min7.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Min7.TabIndex = 992
        Label_TC_2_Min7.Text = " "
        Label_TC_2_Min7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref7
        '
        TextBox_TC_2_Ref7.BackColor = System.Drawing.Color.White
        TextBox_TC_2_Ref7.Enabled = False
        TextBox_TC_2_Ref7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_2_Ref7.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_2_Ref7.Location = New System.Drawing.Point(46, 3)
        TextBox_TC_2_Ref7.Name = "TextBox_TC_2_Ref7"
        TextBox_TC_2_Ref7.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_2_Ref7.TabIndex = 986
        TextBox_TC_2_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Result7
        '
        Label_TC_2_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Result7.ForeColor = System.Drawing.Color.Green
        Label_TC_2_Result7.Location = New System.Drawing.Point(283, 8)
        Label_TC_2_Result7.Name = "Label_TC_2_Result7"
        Label_TC_2_Result7.Size = New System.Drawing.Size(56, 13)
        Label_TC_2_Result7.TabIndex = 989
        Label_TC_2_Result7.Text = "      -"
        '
        'Label_TC_2_Max7
        '
        Label_TC_2_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Max7.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Max7.Location = New System.Drawing.Point(97, 6)
        Label_TC_2_Max7.Name = "Label_TC_2_Max7"
        Label_TC_2_Max7.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Max7.TabIndex = 991
        Label_TC_2_Max7.Text = " "
        Label_TC_2_Max7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con7
        '
        Label_TC_2_Con7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Con7.ForeColor = System.Drawing.Color.Blue
        Label_TC_2_Con7.Location = New System.Drawing.Point(169, 6)
        Label_TC_2_Con7.Name = "Label_TC_2_Con7"
        Label_TC_2_Con7.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Con7.TabIndex = 988
        Label_TC_2_Con7.Text = " "
        '
        'Panel_TC_2_Row7
        '
        Panel_TC_2_Row7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Panel_TC_2_Row7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_2_Row7.Controls.Add(Button_TC_2_7)
        Panel_TC_2_Row7.Controls.Add(Label_TC_2_Min8)
        Panel_TC_2_Row7.Controls.Add(TextBox_TC_2_Ref8)
        Panel_TC_2_Row7.Controls.Add(Label_TC_2_Result8)
        Panel_TC_2_Row7.Controls.Add(Label_TC_2_Max8)
        Panel_TC_2_Row7.Controls.Add(Label_TC_2_Con8)
        Panel_TC_2_Row7.Location = New System.Drawing.Point(485, 262)
        Panel_TC_2_Row7.Name = "Panel_TC_2_Row7"
        Panel_TC_2_Row7.Size = New System.Drawing.Size(419, 29)
        Panel_TC_2_Row7.TabIndex = 1270
        '
        'Button_TC_2_7
        '
        Button_TC_2_7.Location = New System.Drawing.Point(355, 2)
        Button_TC_2_7.Name = "Button_TC_2_7"
        Button_TC_2_7.Size = New System.Drawing.Size(55, 23)
        Button_TC_2_7.TabIndex = 987
        Button_TC_2_7.Text = "Accept"
        Button_TC_2_7.UseVisualStyleBackColor = True
        Button_TC_2_7.Visible = False
        '
        'Label_TC_2_Min8
        '
        Label_TC_2_Min8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Min8.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_2_Min8.Location = New System.Drawing.Point(224, 6)
        Label_TC_2_Min8.Name = "Label_TC_2_Min8"
        Label_TC_2_Min8.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Min8.TabIndex = 992
        Label_TC_2_Min8.Text = " "
        Label_TC_2_Min8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref8
        '
        TextBox_TC_2_Ref8.BackColor = System.Drawing.Color.White
        TextBox_TC_2_Ref8.Enabled = False
        TextBox_TC_2_Ref8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_2_Ref8.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_2_Ref8.Location = New System.Drawing.Point(46, 3)
        TextBox_TC_2_Ref8.Name = "TextBox_TC_2_Ref8"
        TextBox_TC_2_Ref8.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_2_Ref8.TabIndex = 986
        TextBox_TC_2_Ref8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Result8
        '
        Label_TC_2_Result8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Result8.ForeColor = System.Drawing.Color.Green
        Label_TC_2_Result8.Location = New System.Drawing.Point(283, 8)
        Label_TC_2_Result8.Name = "Label_TC_2_Result8"
        Label_TC_2_Result8.Size = New System.Drawing.Size(56, 13)
        Label_TC_2_Result8.TabIndex = 989
        Label_TC_2_Result8.Text = "      -"
        '
        'Label_TC_2_Max8
        '
        Label_TC_2_Max8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Max8.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_2_Max8.Location = New System.Drawing.Point(97, 6)
        Label_TC_2_Max8.Name = "Label_TC_2_Max8"
        Label_TC_2_Max8.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Max8.TabIndex = 991
        Label_TC_2_Max8.Text = " "
        Label_TC_2_Max8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con8
        '
        Label_TC_2_Con8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Con8.ForeColor = System.Drawing.Color.Blue
        Label_TC_2_Con8.Location = New System.Drawing.Point(169, 6)
        Label_TC_2_Con8.Name = "Label_TC_2_Con8"
        Label_TC_2_Con8.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Con8.TabIndex = 988
        Label_TC_2_Con8.Text = " "
        '
        'Panel_TC_2_Row6
        '
        Panel_TC_2_Row6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Panel_TC_2_Row6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_2_Row6.Controls.Add(Button_TC_2_6)
        Panel_TC_2_Row6.Controls.Add(Label_TC_2_Min5)
        Panel_TC_2_Row6.Controls.Add(TextBox_TC_2_Ref5)
        Panel_TC_2_Row6.Controls.Add(Label_TC_2_Result5)
        Panel_TC_2_Row6.Controls.Add(Label_TC_2_Max5)
        Panel_TC_2_Row6.Controls.Add(Label_TC_2_Con5)
        Panel_TC_2_Row6.Location = New System.Drawing.Point(485, 234)
        Panel_TC_2_Row6.Name = "Panel_TC_2_Row6"
        Panel_TC_2_Row6.Size = New System.Drawing.Size(419, 29)
        Panel_TC_2_Row6.TabIndex = 1269
        '
        'Button_TC_2_6
        '
        Button_TC_2_6.Location = New System.Drawing.Point(355, 2)
        Button_TC_2_6.Name = "Button_TC_2_6"
        Button_TC_2_6.Size = New System.Drawing.Size(55, 23)
        Button_TC_2_6.TabIndex = 987
        Button_TC_2_6.Text = "Accept"
        Button_TC_2_6.UseVisualStyleBackColor = True
        Button_TC_2_6.Visible = False
        '
        'Label_TC_2_Min5
        '
        Label_TC_2_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Min5.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Min5.Location = New System.Drawing.Point(224, 5)
        Label_TC_2_Min5.Name = "Label_TC_2_Min5"
        Label_TC_2_Min5.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Min5.TabIndex = 992
        Label_TC_2_Min5.Text = " "
        Label_TC_2_Min5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref5
        '
        TextBox_TC_2_Ref5.BackColor = System.Drawing.Color.White
        TextBox_TC_2_Ref5.Enabled = False
        TextBox_TC_2_Ref5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_2_Ref5.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_2_Ref5.Location = New System.Drawing.Point(46, 2)
        TextBox_TC_2_Ref5.Name = "TextBox_TC_2_Ref5"
        TextBox_TC_2_Ref5.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_2_Ref5.TabIndex = 986
        TextBox_TC_2_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Result5
        '
        Label_TC_2_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Result5.ForeColor = System.Drawing.Color.Green
        Label_TC_2_Result5.Location = New System.Drawing.Point(283, 7)
        Label_TC_2_Result5.Name = "Label_TC_2_Result5"
        Label_TC_2_Result5.Size = New System.Drawing.Size(56, 13)
        Label_TC_2_Result5.TabIndex = 989
        Label_TC_2_Result5.Text = "      -"
        '
        'Label_TC_2_Max5
        '
        Label_TC_2_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Max5.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Max5.Location = New System.Drawing.Point(97, 5)
        Label_TC_2_Max5.Name = "Label_TC_2_Max5"
        Label_TC_2_Max5.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Max5.TabIndex = 991
        Label_TC_2_Max5.Text = " "
        Label_TC_2_Max5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con5
        '
        Label_TC_2_Con5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Con5.ForeColor = System.Drawing.Color.Blue
        Label_TC_2_Con5.Location = New System.Drawing.Point(169, 5)
        Label_TC_2_Con5.Name = "Label_TC_2_Con5"
        Label_TC_2_Con5.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Con5.TabIndex = 988
        Label_TC_2_Con5.Text = " "
        '
        'Panel_TC_2_Row5
        '
        Panel_TC_2_Row5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Panel_TC_2_Row5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_2_Row5.Controls.Add(Button_TC_2_5)
        Panel_TC_2_Row5.Controls.Add(Label_TC_2_Min4)
        Panel_TC_2_Row5.Controls.Add(TextBox_TC_2_Ref4)
        Panel_TC_2_Row5.Controls.Add(Label_TC_2_Result4)
        Panel_TC_2_Row5.Controls.Add(Label_TC_2_Max4)
        Panel_TC_2_Row5.Controls.Add(Label_TC_2_Con4)
        Panel_TC_2_Row5.Location = New System.Drawing.Point(485, 206)
        Panel_TC_2_Row5.Name = "Panel_TC_2_Row5"
        Panel_TC_2_Row5.Size = New System.Drawing.Size(419, 29)
        Panel_TC_2_Row5.TabIndex = 1268
        '
        'Button_TC_2_5
        '
        Button_TC_2_5.Location = New System.Drawing.Point(355, 2)
        Button_TC_2_5.Name = "Button_TC_2_5"
        Button_TC_2_5.Size = New System.Drawing.Size(55, 23)
        Button_TC_2_5.TabIndex = 987
        Button_TC_2_5.Text = "Accept"
        Button_TC_2_5.UseVisualStyleBackColor = True
        Button_TC_2_5.Visible = False
        '
        'Label_TC_2_Min4
        '
        Label_TC_2_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Min4.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_2_Min4.Location = New System.Drawing.Point(224, 4)
        Label_TC_2_Min4.Name = "Label_TC_2_Min4"
        Label_TC_2_Min4.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Min4.TabIndex = 992
        Label_TC_2_Min4.Text = " "
        Label_TC_2_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref4
        '
        TextBox_TC_2_Ref4.BackColor = System.Drawing.Color.White
        TextBox_TC_2_Ref4.Enabled = False
        TextBox_TC_2_Ref4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_2_Ref4.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_2_Ref4.Location = New System.Drawing.Point(46, 1)
        TextBox_TC_2_Ref4.Name = "TextBox_TC_2_Ref4"
        TextBox_TC_2_Ref4.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_2_Ref4.TabIndex = 986
        TextBox_TC_2_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Result4
        '
        Label_TC_2_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Result4.ForeColor = System.Drawing.Color.Green
        Label_TC_2_Result4.Location = New System.Drawing.Point(283, 6)
        Label_TC_2_Result4.Name = "Label_TC_2_Result4"
        Label_TC_2_Result4.Size = New System.Drawing.Size(56, 13)
        Label_TC_2_Result4.TabIndex = 989
        Label_TC_2_Result4.Text = "      -"
        '
        'Label_TC_2_Max4
        '
        Label_TC_2_Max4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Max4.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_2_Max4.Location = New System.Drawing.Point(97, 4)
        Label_TC_2_Max4.Name = "Label_TC_2_Max4"
        Label_TC_2_Max4.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Max4.TabIndex = 991
        Label_TC_2_Max4.Text = " "
        Label_TC_2_Max4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con4
        '
        Label_TC_2_Con4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Con4.ForeColor = System.Drawing.Color.Blue
        Label_TC_2_Con4.Location = New System.Drawing.Point(169, 4)
        Label_TC_2_Con4.Name = "Label_TC_2_Con4"
        Label_TC_2_Con4.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Con4.TabIndex = 988
        Label_TC_2_Con4.Text = " "
        '
        'Panel_TC_2_Row4
        '
        Panel_TC_2_Row4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Panel_TC_2_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_2_Row4.Controls.Add(Button_TC_2_4)
        Panel_TC_2_Row4.Controls.Add(Label_TC_2_Min3)
        Panel_TC_2_Row4.Controls.Add(TextBox_TC_2_Ref3)
        Panel_TC_2_Row4.Controls.Add(Label_TC_2_Result3)
        Panel_TC_2_Row4.Controls.Add(Label_TC_2_Max3)
        Panel_TC_2_Row4.Controls.Add(Label_TC_2_Con3)
        Panel_TC_2_Row4.Location = New System.Drawing.Point(485, 178)
        Panel_TC_2_Row4.Name = "Panel_TC_2_Row4"
        Panel_TC_2_Row4.Size = New System.Drawing.Size(419, 29)
        Panel_TC_2_Row4.TabIndex = 1267
        '
        'Button_TC_2_4
        '
        Button_TC_2_4.Location = New System.Drawing.Point(355, 2)
        Button_TC_2_4.Name = "Button_TC_2_4"
        Button_TC_2_4.Size = New System.Drawing.Size(55, 23)
        Button_TC_2_4.TabIndex = 987
        Button_TC_2_4.Text = "Accept"
        Button_TC_2_4.UseVisualStyleBackColor = True
        Button_TC_2_4.Visible = False
        '
        'Label_TC_2_Min3
        '
        Label_TC_2_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Min3.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Min3.Location = New System.Drawing.Point(224, 4)
        Label_TC_2_Min3.Name = "Label_TC_2_Min3"
        Label_TC_2_Min3.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Min3.TabIndex = 992
        Label_TC_2_Min3.Text = " "
        Label_TC_2_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref3
        '
        TextBox_TC_2_Ref3.BackColor = System.Drawing.Color.White
        TextBox_TC_2_Ref3.Enabled = False
        TextBox_TC_2_Ref3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_2_Ref3.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_2_Ref3.Location = New System.Drawing.Point(46, 1)
        TextBox_TC_2_Ref3.Name = "TextBox_TC_2_Ref3"
        TextBox_TC_2_Ref3.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_2_Ref3.TabIndex = 986
        TextBox_TC_2_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Result3
        '
        Label_TC_2_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Result3.ForeColor = System.Drawing.Color.Green
        Label_TC_2_Result3.Location = New System.Drawing.Point(283, 6)
        Label_TC_2_Result3.Name = "Label_TC_2_Result3"
        Label_TC_2_Result3.Size = New System.Drawing.Size(56, 13)
        Label_TC_2_Result3.TabIndex = 989
        Label_TC_2_Result3.Text = "      -"
        '
        'Label_TC_2_Max3
        '
        Label_TC_2_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Max3.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Max3.Location = New System.Drawing.Point(97, 4)
        Label_TC_2_Max3.Name = "Label_TC_2_Max3"
        Label_TC_2_Max3.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Max3.TabIndex = 991
        Label_TC_2_Max3.Text = " "
        Label_TC_2_Max3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con3
        '
        Label_TC_2_Con3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Con3.ForeColor = System.Drawing.Color.Blue
        Label_TC_2_Con3.Location = New System.Drawing.Point(169, 4)
        Label_TC_2_Con3.Name = "Label_TC_2_Con3"
        Label_TC_2_Con3.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Con3.TabIndex = 988
        Label_TC_2_Con3.Text = " "
        '
        'Panel_TC_2_Row3
        '
        Panel_TC_2_Row3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Panel_TC_2_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_2_Row3.Controls.Add(Button_TC_2_3)
        Panel_TC_2_Row3.Controls.Add(Label_TC_2_Min2)
        Panel_TC_2_Row3.Controls.Add(TextBox_TC_2_Ref2)
        Panel_TC_2_Row3.Controls.Add(Label_TC_2_Result2)
        Panel_TC_2_Row3.Controls.Add(Label_TC_2_Max2)
        Panel_TC_2_Row3.Controls.Add(Label_TC_2_Con2)
        Panel_TC_2_Row3.Location = New System.Drawing.Point(485, 150)
        Panel_TC_2_Row3.Name = "Panel_TC_2_Row3"
        Panel_TC_2_Row3.Size = New System.Drawing.Size(419, 29)
        Panel_TC_2_Row3.TabIndex = 1266
        '
        'Button_TC_2_3
        '
        Button_TC_2_3.Location = New System.Drawing.Point(355, 2)
        Button_TC_2_3.Name = "Button_TC_2_3"
        Button_TC_2_3.Size = New System.Drawing.Size(55, 23)
        Button_TC_2_3.TabIndex = 987
        Button_TC_2_3.Text = "Accept"
        Button_TC_2_3.UseVisualStyleBackColor = True
        Button_TC_2_3.Visible = False
        '
        'Label_TC_2_Min2
        '
        Label_TC_2_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Min2.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_2_Min2.Location = New System.Drawing.Point(224, 6)
        Label_TC_2_Min2.Name = "Label_TC_2_Min2"
        Label_TC_2_Min2.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Min2.TabIndex = 992
        Label_TC_2_Min2.Text = " "
        Label_TC_2_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref2
        '
        TextBox_TC_2_Ref2.BackColor = System.Drawing.Color.White
        TextBox_TC_2_Ref2.Enabled = False
        TextBox_TC_2_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_2_Ref2.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_2_Ref2.Location = New System.Drawing.Point(46, 3)
        TextBox_TC_2_Ref2.Name = "TextBox_TC_2_Ref2"
        TextBox_TC_2_Ref2.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_2_Ref2.TabIndex = 986
        TextBox_TC_2_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Result2
        '
        Label_TC_2_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Result2.ForeColor = System.Drawing.Color.Green
        Label_TC_2_Result2.Location = New System.Drawing.Point(283, 8)
        Label_TC_2_Result2.Name = "Label_TC_2_Result2"
        Label_TC_2_Result2.Size = New System.Drawing.Size(56, 13)
        Label_TC_2_Result2.TabIndex = 989
        Label_TC_2_Result2.Text = "      -"
        '
        'Label_TC_2_Max2
        '
        Label_TC_2_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Max2.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_2_Max2.Location = New System.Drawing.Point(97, 6)
        Label_TC_2_Max2.Name = "Label_TC_2_Max2"
        Label_TC_2_Max2.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Max2.TabIndex = 991
        Label_TC_2_Max2.Text = " "
        Label_TC_2_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con2
        '
        Label_TC_2_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Con2.ForeColor = System.Drawing.Color.Blue
        Label_TC_2_Con2.Location = New System.Drawing.Point(169, 6)
        Label_TC_2_Con2.Name = "Label_TC_2_Con2"
        Label_TC_2_Con2.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Con2.TabIndex = 988
        Label_TC_2_Con2.Text = " "
        '
        'Panel_TC_2_Row2
        '
        Panel_TC_2_Row2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Panel_TC_2_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_2_Row2.Controls.Add(Button_TC_2_2)
        Panel_TC_2_Row2.Controls.Add(Label_TC_2_Min1)
        Panel_TC_2_Row2.Controls.Add(TextBox_TC_2_Ref1)
        Panel_TC_2_Row2.Controls.Add(Label_TC_2_Result1)
        Panel_TC_2_Row2.Controls.Add(Label_TC_2_Max1)
        Panel_TC_2_Row2.Controls.Add(Label_TC_2_Con1)
        Panel_TC_2_Row2.Location = New System.Drawing.Point(485, 122)
        Panel_TC_2_Row2.Name = "Panel_TC_2_Row2"
        Panel_TC_2_Row2.Size = New System.Drawing.Size(419, 29)
        Panel_TC_2_Row2.TabIndex = 1265
        '
        'Button_TC_2_2
        '
        Button_TC_2_2.Location = New System.Drawing.Point(355, 2)
        Button_TC_2_2.Name = "Button_TC_2_2"
        Button_TC_2_2.Size = New System.Drawing.Size(55, 23)
        Button_TC_2_2.TabIndex = 987
        Button_TC_2_2.Text = "Accept"
        Button_TC_2_2.UseVisualStyleBackColor = True
        Button_TC_2_2.Visible = False
        '
        'Label_TC_2_Min1
        '
        Label_TC_2_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Min1.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Min1.Location = New System.Drawing.Point(224, 5)
        Label_TC_2_Min1.Name = "Label_TC_2_Min1"
        Label_TC_2_Min1.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Min1.TabIndex = 992
        Label_TC_2_Min1.Text = " "
        Label_TC_2_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref1
        '
        TextBox_TC_2_Ref1.BackColor = System.Drawing.Color.White
        TextBox_TC_2_Ref1.Enabled = False
        TextBox_TC_2_Ref1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_2_Ref1.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_2_Ref1.Location = New System.Drawing.Point(46, 2)
        TextBox_TC_2_Ref1.Name = "TextBox_TC_2_Ref1"
        TextBox_TC_2_Ref1.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_2_Ref1.TabIndex = 986
        TextBox_TC_2_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Result1
        '
        Label_TC_2_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Result1.ForeColor = System.Drawing.Color.Green
        Label_TC_2_Result1.Location = New System.Drawing.Point(283, 7)
        Label_TC_2_Result1.Name = "Label_TC_2_Result1"
        Label_TC_2_Result1.Size = New System.Drawing.Size(56, 13)
        Label_TC_2_Result1.TabIndex = 989
        Label_TC_2_Result1.Text = "      -"
        '
        'Label_TC_2_Max1
        '
        Label_TC_2_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Max1.ForeColor = System.Drawing.Color.Purple
        Label_TC_2_Max1.Location = New System.Drawing.Point(97, 5)
        Label_TC_2_Max1.Name = "Label_TC_2_Max1"
        Label_TC_2_Max1.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Max1.TabIndex = 991
        Label_TC_2_Max1.Text = " "
        Label_TC_2_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con1
        '
        Label_TC_2_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_2_Con1.ForeColor = System.Drawing.Color.Blue
        Label_TC_2_Con1.Location = New System.Drawing.Point(169, 5)
        Label_TC_2_Con1.Name = "Label_TC_2_Con1"
        Label_TC_2_Con1.Size = New System.Drawing.Size(49, 17)
        Label_TC_2_Con1.TabIndex = 988
        Label_TC_2_Con1.Text = " "
        '
        'Panel_TC_1_Row8
        '
        Panel_TC_1_Row8.BackColor = System.Drawing.Color.MistyRose
        Panel_TC_1_Row8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_1_Row8.Controls.Add(Button_TC_1_8)
        Panel_TC_1_Row8.Controls.Add(TextBox_TC_1_Ref7)
        Panel_TC_1_Row8.Controls.Add(Label_TC_1_Min7)
        Panel_TC_1_Row8.Controls.Add(Label_DGM_)
        Panel_TC_1_Row8.Controls.Add(Label_TC_1_Result7)
        Panel_TC_1_Row8.Controls.Add(Label_TC_1_Con7)
        Panel_TC_1_Row8.Controls.Add(Label_TC_1_Max7)
        Panel_TC_1_Row8.Location = New System.Drawing.Point(15, 290)
        Panel_TC_1_Row8.Name = "Panel_TC_1_Row8"
        Panel_TC_1_Row8.Size = New System.Drawing.Size(471, 29)
        Panel_TC_1_Row8.TabIndex = 1263
        '
        'Button_TC_1_8
        '
        Button_TC_1_8.Location = New System.Drawing.Point(408, 2)
        Button_TC_1_8.Name = "Button_TC_1_8"
        Button_TC_1_8.Size = New System.Drawing.Size(55, 23)
        Button_TC_1_8.TabIndex = 987
        Button_TC_1_8.Text = "Accept"
        Button_TC_1_8.UseVisualStyleBackColor = True
        Button_TC_1_8.Visible = False
        '
        'TextBox_TC_1_Ref7
        '
        TextBox_TC_1_Ref7.BackColor = System.Drawing.Color.White
        TextBox_TC_1_Ref7.Enabled = False
        TextBox_TC_1_Ref7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_1_Ref7.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_1_Ref7.Location = New System.Drawing.Point(99, 2)
        TextBox_TC_1_Ref7.Name = "TextBox_TC_1_Ref7"
        TextBox_TC_1_Ref7.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_1_Ref7.TabIndex = 986
        TextBox_TC_1_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Min7
        '
        Label_TC_1_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Min7.ForeColor = System.Drawing.Color.Purple
        Label_TC_1_Min7.Location = New System.Drawing.Point(277, 5)
        Label_TC_1_Min7.Name = "Label_TC_1_Min7"
        Label_TC_1_Min7.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Min7.TabIndex = 992
        Label_TC_1_Min7.Text = " "
        Label_TC_1_Min7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_
        '
        Label_DGM_.AutoSize = True
        Label_DGM_.BackColor = System.Drawing.Color.Transparent
        Label_DGM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_DGM_.ForeColor = System.Drawing.Color.Purple
        Label_DGM_.Location = New System.Drawing.Point(19, 5)
        Label_DGM_.Name = "Label_DGM_"
        Label_DGM_.Size = New System.Drawing.Size(42, 16)
        Label_DGM_.TabIndex = 60
        Label_DGM_.Text = "DGM"
        '
        'Label_TC_1_Result7
        '
        Label_TC_1_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Result7.ForeColor = System.Drawing.Color.Green
        Label_TC_1_Result7.Location = New System.Drawing.Point(336, 7)
        Label_TC_1_Result7.Name = "Label_TC_1_Result7"
        Label_TC_1_Result7.Size = New System.Drawing.Size(56, 13)
        Label_TC_1_Result7.TabIndex = 989
        Label_TC_1_Result7.Text = "      -"
        '
        'Label_TC_1_Con7
        '
        Label_TC_1_Con7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Con7.ForeColor = System.Drawing.Color.Blue
        Label_TC_1_Con7.Location = New System.Drawing.Point(222, 5)
        Label_TC_1_Con7.Name = "Label_TC_1_Con7"
        Label_TC_1_Con7.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Con7.TabIndex = 988
        Label_TC_1_Con7.Text = " "
        '
        'Label_TC_1_Max7
        '
        Label_TC_1_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Max7.ForeColor = System.Drawing.Color.Purple
        Label_TC_1_Max7.Location = New System.Drawing.Point(150, 5)
        Label_TC_1_Max7.Name = "Label_TC_1_Max7"
        Label_TC_1_Max7.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Max7.TabIndex = 991
        Label_TC_1_Max7.Text = " "
        Label_TC_1_Max7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_TC_1_Row7
        '
        Panel_TC_1_Row7.BackColor = System.Drawing.Color.MistyRose
        Panel_TC_1_Row7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_1_Row7.Controls.Add(Button_TC_1_7)
        Panel_TC_1_Row7.Controls.Add(Label_TC_1_Min8)
        Panel_TC_1_Row7.Controls.Add(TextBox_TC_1_Ref8)
        Panel_TC_1_Row7.Controls.Add(Label_Spare_)
        Panel_TC_1_Row7.Controls.Add(Label_TC_1_Max8)
        Panel_TC_1_Row7.Controls.Add(Label_TC_1_Result8)
        Panel_TC_1_Row7.Controls.Add(Label_TC_1_Con8)
        Panel_TC_1_Row7.Location = New System.Drawing.Point(15, 262)
        Panel_TC_1_Row7.Name = "Panel_TC_1_Row7"
        Panel_TC_1_Row7.Size = New System.Drawing.Size(471, 29)
        Panel_TC_1_Row7.TabIndex = 1262
        '
        'Button_TC_1_7
        '
        Button_TC_1_7.Location = New System.Drawing.Point(408, 2)
        Button_TC_1_7.Name = "Button_TC_1_7"
        Button_TC_1_7.Size = New System.Drawing.Size(55, 23)
        Button_TC_1_7.TabIndex = 987
        Button_TC_1_7.Text = "Accept"
        Button_TC_1_7.UseVisualStyleBackColor = True
        Button_TC_1_7.Visible = False
        '
        'Label_TC_1_Min8
        '
        Label_TC_1_Min8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Min8.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_1_Min8.Location = New System.Drawing.Point(277, 6)
        Label_TC_1_Min8.Name = "Label_TC_1_Min8"
        Label_TC_1_Min8.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Min8.TabIndex = 992
        Label_TC_1_Min8.Text = " "
        Label_TC_1_Min8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_1_Ref8
        '
        TextBox_TC_1_Ref8.BackColor = System.Drawing.Color.White
        TextBox_TC_1_Ref8.Enabled = False
        TextBox_TC_1_Ref8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_1_Ref8.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_1_Ref8.Location = New System.Drawing.Point(99, 3)
        TextBox_TC_1_Ref8.Name = "TextBox_TC_1_Ref8"
        TextBox_TC_1_Ref8.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_1_Ref8.TabIndex = 986
        TextBox_TC_1_Ref8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Spare_
        '
        Label_Spare_.AutoSize = True
        Label_Spare_.BackColor = System.Drawing.Color.Transparent
        Label_Spare_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Spare_.ForeColor = System.Drawing.Color.RoyalBlue
        Label_Spare_.Location = New System.Drawing.Point(19, 6)
        Label_Spare_.Name = "Label_Spare_"
        Label_Spare_.Size = New System.Drawing.Size(50, 16)
        Label_Spare_.TabIndex = 7
        Label_Spare_.Text = "Spare"
        '
        'Label_TC_1_Max8
        '
        Label_TC_1_Max8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Max8.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_1_Max8.Location = New System.Drawing.Point(150, 6)
        Label_TC_1_Max8.Name = "Label_TC_1_Max8"
        Label_TC_1_Max8.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Max8.TabIndex = 991
        Label_TC_1_Max8.Text = " "
        Label_TC_1_Max8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Result8
        '
        Label_TC_1_Result8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Result8.ForeColor = System.Drawing.Color.Green
        Label_TC_1_Result8.Location = New System.Drawing.Point(336, 8)
        Label_TC_1_Result8.Name = "Label_TC_1_Result8"
        Label_TC_1_Result8.Size = New System.Drawing.Size(56, 13)
        Label_TC_1_Result8.TabIndex = 989
        Label_TC_1_Result8.Text = "      -"
        '
        'Label_TC_1_Con8
        '
        Label_TC_1_Con8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Con8.ForeColor = System.Drawing.Color.Blue
        Label_TC_1_Con8.Location = New System.Drawing.Point(222, 6)
        Label_TC_1_Con8.Name = "Label_TC_1_Con8"
        Label_TC_1_Con8.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Con8.TabIndex = 988
        Label_TC_1_Con8.Text = " "
        '
        'Panel_TC_1_Row6
        '
        Panel_TC_1_Row6.BackColor = System.Drawing.Color.MistyRose
        Panel_TC_1_Row6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_1_Row6.Controls.Add(Label58)
        Panel_TC_1_Row6.Controls.Add(Button_TC_1_6)
        Panel_TC_1_Row6.Controls.Add(Label_TC_1_Result5)
        Panel_TC_1_Row6.Controls.Add(Label_TC_1_Min5)
        Panel_TC_1_Row6.Controls.Add(Label_TC_1_Con5)
        Panel_TC_1_Row6.Controls.Add(TextBox_TC_1_Ref5)
        Panel_TC_1_Row6.Controls.Add(Label_TC_1_Max5)
        Panel_TC_1_Row6.Location = New System.Drawing.Point(15, 234)
        Panel_TC_1_Row6.Name = "Panel_TC_1_Row6"
        Panel_TC_1_Row6.Size = New System.Drawing.Size(471, 29)
        Panel_TC_1_Row6.TabIndex = 1261
        '
        'Label58
        '
        Label58.AutoSize = True
        Label58.BackColor = System.Drawing.Color.Transparent
        Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.ForeColor = System.Drawing.Color.Purple
        Label58.Location = New System.Drawing.Point(19, 5)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(33, 16)
        Label58.TabIndex = 1233
        Label58.Text = "Exit"
        '
        'Button_TC_1_6
        '
        Button_TC_1_6.Location = New System.Drawing.Point(408, 2)
        Button_TC_1_6.Name = "Button_TC_1_6"
        Button_TC_1_6.Size = New System.Drawing.Size(55, 23)
        Button_TC_1_6.TabIndex = 987
        Button_TC_1_6.Text = "Accept"
        Button_TC_1_6.UseVisualStyleBackColor = True
        Button_TC_1_6.Visible = False
        '
        'Label_TC_1_Result5
        '
        Label_TC_1_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Result5.ForeColor = System.Drawing.Color.Green
        Label_TC_1_Result5.Location = New System.Drawing.Point(336, 7)
        Label_TC_1_Result5.Name = "Label_TC_1_Result5"
        Label_TC_1_Result5.Size = New System.Drawing.Size(56, 13)
        Label_TC_1_Result5.TabIndex = 989
        Label_TC_1_Result5.Text = "      -"
        '
        'Label_TC_1_Min5
        '
        Label_TC_1_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Min5.ForeColor = System.Drawing.Color.Purple
        Label_TC_1_Min5.Location = New System.Drawing.Point(277, 5)
        Label_TC_1_Min5.Name = "Label_TC_1_Min5"
        Label_TC_1_Min5.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Min5.TabIndex = 992
        Label_TC_1_Min5.Text = " "
        Label_TC_1_Min5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con5
        '
        Label_TC_1_Con5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Con5.ForeColor = System.Drawing.Color.Blue
        Label_TC_1_Con5.Location = New System.Drawing.Point(222, 5)
        Label_TC_1_Con5.Name = "Label_TC_1_Con5"
        Label_TC_1_Con5.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Con5.TabIndex = 988
        Label_TC_1_Con5.Text = " "
        '
        'TextBox_TC_1_Ref5
        '
        TextBox_TC_1_Ref5.BackColor = System.Drawing.Color.White
        TextBox_TC_1_Ref5.Enabled = False
        TextBox_TC_1_Ref5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_1_Ref5.ForeColor = System.Drawing.Color.Blue
        TextBox_TC_1_Ref5.Location = New System.Drawing.Point(99, 2)
        TextBox_TC_1_Ref5.Name = "TextBox_TC_1_Ref5"
        TextBox_TC_1_Ref5.Size = New System.Drawing.Size(42, 23)
        TextBox_TC_1_Ref5.TabIndex = 986
        TextBox_TC_1_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max5
        '
        Label_TC_1_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Max5.ForeColor = System.Drawing.Color.Purple
        Label_TC_1_Max5.Location = New System.Drawing.Point(150, 5)
        Label_TC_1_Max5.Name = "Label_TC_1_Max5"
        Label_TC_1_Max5.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Max5.TabIndex = 991
        Label_TC_1_Max5.Text = " "
        Label_TC_1_Max5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_TC_1_Row5
        '
        Panel_TC_1_Row5.BackColor = System.Drawing.Color.MistyRose
        Panel_TC_1_Row5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_TC_1_Row5.Controls.Add(Button_TC_1_5)
        Panel_TC_1_Row5.Controls.Add(Label_TC_1_Min4)
        Panel_TC_1_Row5.Controls.Add(Label_Filter_)
        Panel_TC_1_Row5.Controls.Add(TextBox_TC_1_Ref4)
        Panel_TC_1_Row5.Controls.Add(Label_TC_1_Result4)
        Panel_TC_1_Row5.Controls.Add(Label_TC_1_Max4)
        Panel_TC_1_Row5.Controls.Add(Label_TC_1_Con4)
        Panel_TC_1_Row5.Location = New System.Drawing.Point(15, 206)
        Panel_TC_1_Row5.Name = "Panel_TC_1_Row5"
        Panel_TC_1_Row5.Size = New System.Drawing.Size(471, 29)
        Panel_TC_1_Row5.TabIndex = 1260
        '
        'Button_TC_1_5
        '
        Button_TC_1_5.Location = New System.Drawing.Point(408, 2)
        Button_TC_1_5.Name = "Button_TC_1_5"
        Button_TC_1_5.Size = New System.Drawing.Size(55, 23)
        Button_TC_1_5.TabIndex = 987
        Button_TC_1_5.Text = "Accept"
        Button_TC_1_5.UseVisualStyleBackColor = True
        Button_TC_1_5.Visible = False
        '
        'Label_TC_1_Min4
        '
        Label_TC_1_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_TC_1_Min4.ForeColor = System.Drawing.Color.RoyalBlue
        Label_TC_1_Min4.Location = New System.Drawing.Point(277, 5)
        Label_TC_1_Min4.Name = "Label_TC_1_Min4"
        Label_TC_1_Min4.Size = New System.Drawing.Size(49, 17)
        Label_TC_1_Min4.TabIndex = 992
        Label_TC_1_Min4.Text = " "
        Label_TC_1_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Filter_
        '
        Label_Filter_.AutoSize = True
        Label_Filter_.BackColor = System.Drawing.Color.Transparent
        Label_Filter_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Filter_.ForeColor = System.Drawing.Color.RoyalBlue
        Label_Filter_.Location = New System.Drawing.Point(19, 5)
        Label_Filter_.Name = "Label_Filter_"
        Label_Filter_.Size = New System.Drawing.Size(45, 17)
        Label_Filter_.TabIndex = 46
        Label_Filter_.Text = "Filter"
        '
        'TextBox_TC_1_Ref4
        '
        TextBox_TC_1_Ref4.BackColor = System.Drawing.Color.White
        TextBox_TC_1_Ref4.Enabled = False
        TextBox_TC_1_Ref4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_TC_1_Ref4.ForeColor = System.Drawing.Color.Blue
    End Sub
End Class
