Partial Class Audit_Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.TextBox_Baro_Max.BackColor = System.Drawing.Color.White
        Me.TextBox_Baro_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_Max.Location = New System.Drawing.Point(287, 4)
        Me.TextBox_Baro_Max.Name = "TextBox_Baro_Max"
        Me.TextBox_Baro_Max.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Baro_Max.TabIndex = 1216
        Me.TextBox_Baro_Max.Text = "0.3937"
        Me.TextBox_Baro_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel_Baro_Row
        '
        Me.Panel_Baro_Row.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_Baro_Row.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Min)
        Me.Panel_Baro_Row.Controls.Add(Me.TextBox_Baro_Ref)
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Max)
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Con)
        Me.Panel_Baro_Row.Controls.Add(Me.Label_Baro_Result)
        Me.Panel_Baro_Row.Location = New System.Drawing.Point(9, 61)
        Me.Panel_Baro_Row.Name = "Panel_Baro_Row"
        Me.Panel_Baro_Row.Size = New System.Drawing.Size(383, 29)
        Me.Panel_Baro_Row.TabIndex = 1217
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
        Me.TextBox_Baro_Ref.Location = New System.Drawing.Point(16, 2)
        Me.TextBox_Baro_Ref.Name = "TextBox_Baro_Ref"
        Me.TextBox_Baro_Ref.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Baro_Ref.TabIndex = 986
        Me.TextBox_Baro_Ref.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Baro_Max
        '
        Me.Label_Baro_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Max.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_Max.Location = New System.Drawing.Point(84, 5)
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
        Me.Label_Baro_Con.Location = New System.Drawing.Point(161, 5)
        Me.Label_Baro_Con.Name = "Label_Baro_Con"
        Me.Label_Baro_Con.Size = New System.Drawing.Size(49, 17)
        Me.Label_Baro_Con.TabIndex = 988
        Me.Label_Baro_Con.Text = " "
        '
        'Label_Baro_Result
        '
        Me.Label_Baro_Result.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Result.ForeColor = System.Drawing.Color.Green
        Me.Label_Baro_Result.Location = New System.Drawing.Point(309, 7)
        Me.Label_Baro_Result.Name = "Label_Baro_Result"
        Me.Label_Baro_Result.Size = New System.Drawing.Size(56, 13)
        Me.Label_Baro_Result.TabIndex = 989
        Me.Label_Baro_Result.Text = "      -"
        '
        'Label_Baro_Unit
        '
        Me.Label_Baro_Unit.AutoSize = True
        Me.Label_Baro_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Baro_Unit.Location = New System.Drawing.Point(22, 42)
        Me.Label_Baro_Unit.Name = "Label_Baro_Unit"
        Me.Label_Baro_Unit.Size = New System.Drawing.Size(52, 15)
        Me.Label_Baro_Unit.TabIndex = 1256
        Me.Label_Baro_Unit.Text = "(in-Hg)"
        Me.Label_Baro_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(253, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 23)
        Me.Label29.TabIndex = 1259
        Me.Label29.Text = "(Min.)"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(91, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(55, 23)
        Me.Label27.TabIndex = 1258
        Me.Label27.Text = "(Max.)"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(13, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 15)
        Me.Label3.TabIndex = 1260
        Me.Label3.Text = "Ref. Value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(137, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 17)
        Me.Label4.TabIndex = 1218
        Me.Label4.Text = "Maximum Variation: ±"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Baro_Unit2
        '
        Me.Label_Baro_Unit2.AutoSize = True
        Me.Label_Baro_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Baro_Unit2.Location = New System.Drawing.Point(340, 7)
        Me.Label_Baro_Unit2.Name = "Label_Baro_Unit2"
        Me.Label_Baro_Unit2.Size = New System.Drawing.Size(52, 15)
        Me.Label_Baro_Unit2.TabIndex = 1219
        Me.Label_Baro_Unit2.Text = "in-H2O"
        Me.Label_Baro_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(163, 24)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(69, 36)
        Me.Label30.TabIndex = 1257
        Me.Label30.Text = "Console Value"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PictureBox_Baro
        '
        Me.PictureBox_Baro.Image = Global.WelteTra.My.Resources.Resources.Check_AntiqueWhite
        Me.PictureBox_Baro.Location = New System.Drawing.Point(111, 3)
        Me.PictureBox_Baro.Name = "PictureBox_Baro"
        Me.PictureBox_Baro.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Baro.TabIndex = 1262
        Me.PictureBox_Baro.TabStop = False
        Me.PictureBox_Baro.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TextBox_Final)
        Me.Panel4.Controls.Add(Me.Label_Console_Name)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.TextBox_Name)
        Me.Panel4.Controls.Add(Me.Label_By)
        Me.Panel4.Controls.Add(Me.Label_Date)
        Me.Panel4.Controls.Add(Me.Label_Title)
        Me.Panel4.Location = New System.Drawing.Point(2, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(802, 69)
        Me.Panel4.TabIndex = 1257
        '
        'TextBox_Final
        '
        Me.TextBox_Final.BackColor = System.Drawing.Color.Green
        Me.TextBox_Final.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Final.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Final.ForeColor = System.Drawing.Color.White
        Me.TextBox_Final.Location = New System.Drawing.Point(515, 43)
        Me.TextBox_Final.Multiline = True
        Me.TextBox_Final.Name = "TextBox_Final"
        Me.TextBox_Final.Size = New System.Drawing.Size(274, 24)
        Me.TextBox_Final.TabIndex = 1256
        Me.TextBox_Final.TabStop = False
        Me.TextBox_Final.Text = ">>>> Audit Passed <<<<"
        Me.TextBox_Final.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Final.Visible = False
        '
        'Label_Console_Name
        '
        Me.Label_Console_Name.AutoSize = True
        Me.Label_Console_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Name.ForeColor = System.Drawing.Color.Black
        Me.Label_Console_Name.Location = New System.Drawing.Point(210, 47)
        Me.Label_Console_Name.Name = "Label_Console_Name"
        Me.Label_Console_Name.Size = New System.Drawing.Size(147, 17)
        Me.Label_Console_Name.TabIndex = 1255
        Me.Label_Console_Name.Text = "Label_Console_Name"
        Me.Label_Console_Name.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(27, 47)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(188, 17)
        Me.Label7.TabIndex = 1018
        Me.Label7.Text = "Console Assigned Name:"
        '
        'TextBox_Name
        '
        Me.TextBox_Name.BackColor = System.Drawing.Color.White
        Me.TextBox_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Name.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Name.Location = New System.Drawing.Point(100, 25)
        Me.TextBox_Name.Multiline = True
        Me.TextBox_Name.Name = "TextBox_Name"
        Me.TextBox_Name.Size = New System.Drawing.Size(414, 20)
        Me.TextBox_Name.TabIndex = 1
        '
        'Label_By
        '
        Me.Label_By.AutoSize = True
        Me.Label_By.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_By.ForeColor = System.Drawing.Color.Black
        Me.Label_By.Location = New System.Drawing.Point(27, 26)
        Me.Label_By.Name = "Label_By"
        Me.Label_By.Size = New System.Drawing.Size(73, 17)
        Me.Label_By.TabIndex = 126
        Me.Label_By.Text = "Audit By:"
        '
        'Label_Date
        '
        Me.Label_Date.AutoSize = True
        Me.Label_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date.ForeColor = System.Drawing.Color.Black
        Me.Label_Date.Location = New System.Drawing.Point(535, 26)
        Me.Label_Date.Name = "Label_Date"
        Me.Label_Date.Size = New System.Drawing.Size(134, 17)
        Me.Label_Date.TabIndex = 128
        Me.Label_Date.Text = "Date: 11/11/1111"
        '
        'Label_Title
        '
        Me.Label_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Title.Location = New System.Drawing.Point(9, 0)
        Me.Label_Title.Name = "Label_Title"
        Me.Label_Title.Size = New System.Drawing.Size(780, 22)
        Me.Label_Title.TabIndex = 125
        Me.Label_Title.Text = "XC5000 Audit - Console Sr# 1234567890 Test Console"
        Me.Label_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TC
        '
        Me.Panel_TC.BackColor = System.Drawing.Color.Honeydew
        Me.Panel_TC.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC.Controls.Add(Me.Label109)
        Me.Panel_TC.Controls.Add(Me.Label119)
        Me.Panel_TC.Controls.Add(Me.PictureBox_TC)
        Me.Panel_TC.Controls.Add(Me.TextBox_TC_Var_Max)
        Me.Panel_TC.Controls.Add(Me.Label_Final2)
        Me.Panel_TC.Controls.Add(Me.Label_TC_Unit)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row1)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row1)
        Me.Panel_TC.Controls.Add(Me.Label60)
        Me.Panel_TC.Controls.Add(Me.Label61)
        Me.Panel_TC.Controls.Add(Me.Label62)
        Me.Panel_TC.Controls.Add(Me.Label63)
        Me.Panel_TC.Controls.Add(Me.Label93)
        Me.Panel_TC.Controls.Add(Me.Label124)
        Me.Panel_TC.Controls.Add(Me.Label9)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row8)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row7)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row6)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row5)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row4)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row3)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_2_Row2)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row8)
        Me.Panel_TC.Controls.Add(Me.Label67)
        Me.Panel_TC.Controls.Add(Me.Label68)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row7)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row6)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row5)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row4)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row3)
        Me.Panel_TC.Controls.Add(Me.Panel_TC_1_Row2)
        Me.Panel_TC.Controls.Add(Me.Label_Thermo)
        Me.Panel_TC.Location = New System.Drawing.Point(2, 71)
        Me.Panel_TC.Name = "Panel_TC"
        Me.Panel_TC.Size = New System.Drawing.Size(802, 315)
        Me.Panel_TC.TabIndex = 135
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Location = New System.Drawing.Point(521, 48)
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
        Me.Label119.Location = New System.Drawing.Point(649, 48)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(55, 23)
        Me.Label119.TabIndex = 1243
        Me.Label119.Text = "(Min.)"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox_TC
        '
        Me.PictureBox_TC.Image = Global.WelteTra.My.Resources.Resources.Check_Honeydew
        Me.PictureBox_TC.Location = New System.Drawing.Point(269, 9)
        Me.PictureBox_TC.Name = "PictureBox_TC"
        Me.PictureBox_TC.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_TC.TabIndex = 1255
        Me.PictureBox_TC.TabStop = False
        Me.PictureBox_TC.Visible = False
        '
        'TextBox_TC_Var_Max
        '
        Me.TextBox_TC_Var_Max.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_Var_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_Var_Max.Location = New System.Drawing.Point(438, 12)
        Me.TextBox_TC_Var_Max.Name = "TextBox_TC_Var_Max"
        Me.TextBox_TC_Var_Max.Size = New System.Drawing.Size(35, 23)
        Me.TextBox_TC_Var_Max.TabIndex = 1215
        Me.TextBox_TC_Var_Max.Text = "1.5"
        Me.TextBox_TC_Var_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Final2
        '
        Me.Label_Final2.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_Final2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Final2.ForeColor = System.Drawing.Color.White
        Me.Label_Final2.Location = New System.Drawing.Point(515, 0)
        Me.Label_Final2.Name = "Label_Final2"
        Me.Label_Final2.Size = New System.Drawing.Size(274, 28)
        Me.Label_Final2.TabIndex = 1257
        Me.Label_Final2.Text = "12 Oct 2008  12:34:34"
        Me.Label_Final2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Final2.Visible = False
        '
        'Label_TC_Unit
        '
        Me.Label_TC_Unit.AutoSize = True
        Me.Label_TC_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_Unit.Location = New System.Drawing.Point(4, 33)
        Me.Label_TC_Unit.Name = "Label_TC_Unit"
        Me.Label_TC_Unit.Size = New System.Drawing.Size(38, 17)
        Me.Label_TC_Unit.TabIndex = 1254
        Me.Label_TC_Unit.Text = "(oF)"
        '
        'Panel_TC_2_Row1
        '
        Me.Panel_TC_2_Row1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row1.Controls.Add(Me.Label_TC_2_Min1)
        Me.Panel_TC_2_Row1.Controls.Add(Me.TextBox_TC_2_Ref1)
        Me.Panel_TC_2_Row1.Controls.Add(Me.Label_TC_2_Max1)
        Me.Panel_TC_2_Row1.Controls.Add(Me.Label_TC_2_Con1)
        Me.Panel_TC_2_Row1.Controls.Add(Me.Label_TC_2_Result1)
        Me.Panel_TC_2_Row1.Location = New System.Drawing.Point(426, 78)
        Me.Panel_TC_2_Row1.Name = "Panel_TC_2_Row1"
        Me.Panel_TC_2_Row1.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row1.TabIndex = 1233
        '
        'Label_TC_2_Min1
        '
        Me.Label_TC_2_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min1.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Min1.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min1.Name = "Label_TC_2_Min1"
        Me.Label_TC_2_Min1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min1.TabIndex = 992
        Me.Label_TC_2_Min1.Text = " "
        Me.Label_TC_2_Min1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref1
        '
        Me.TextBox_TC_2_Ref1.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref1.Enabled = False
        Me.TextBox_TC_2_Ref1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref1.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref1.Name = "TextBox_TC_2_Ref1"
        Me.TextBox_TC_2_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref1.TabIndex = 986
        Me.TextBox_TC_2_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max1
        '
        Me.Label_TC_2_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Max1.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Max1.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max1.Name = "Label_TC_2_Max1"
        Me.Label_TC_2_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max1.TabIndex = 991
        Me.Label_TC_2_Max1.Text = " "
        Me.Label_TC_2_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con1
        '
        Me.Label_TC_2_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con1.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con1.Name = "Label_TC_2_Con1"
        Me.Label_TC_2_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con1.TabIndex = 988
        Me.Label_TC_2_Con1.Text = " "
        '
        'Label_TC_2_Result1
        '
        Me.Label_TC_2_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result1.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result1.Name = "Label_TC_2_Result1"
        Me.Label_TC_2_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result1.TabIndex = 989
        Me.Label_TC_2_Result1.Text = "      -"
        '
        'Panel_TC_1_Row1
        '
        Me.Panel_TC_1_Row1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_TC_1_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_1_Row1.Controls.Add(Me.Label_TC_1_Min1)
        Me.Panel_TC_1_Row1.Controls.Add(Me.TextBox_TC_1_Ref1)
        Me.Panel_TC_1_Row1.Controls.Add(Me.Label_TC_1_Max1)
        Me.Panel_TC_1_Row1.Controls.Add(Me.Label_TC_1_Con1)
        Me.Panel_TC_1_Row1.Controls.Add(Me.Label_TC_1_Result1)
        Me.Panel_TC_1_Row1.Controls.Add(Me.Label_Stack_)
        Me.Panel_TC_1_Row1.Location = New System.Drawing.Point(8, 78)
        Me.Panel_TC_1_Row1.Name = "Panel_TC_1_Row1"
        Me.Panel_TC_1_Row1.Size = New System.Drawing.Size(410, 29)
        Me.Panel_TC_1_Row1.TabIndex = 1216
        '
        'Label_TC_1_Min1
        '
        Me.Label_TC_1_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Min1.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Min1.Location = New System.Drawing.Point(277, 5)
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
        Me.TextBox_TC_1_Ref1.Location = New System.Drawing.Point(99, 2)
        Me.TextBox_TC_1_Ref1.Name = "TextBox_TC_1_Ref1"
        Me.TextBox_TC_1_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_1_Ref1.TabIndex = 986
        Me.TextBox_TC_1_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_1_Max1
        '
        Me.Label_TC_1_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Max1.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_1_Max1.Location = New System.Drawing.Point(150, 5)
        Me.Label_TC_1_Max1.Name = "Label_TC_1_Max1"
        Me.Label_TC_1_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Max1.TabIndex = 991
        Me.Label_TC_1_Max1.Text = " "
        Me.Label_TC_1_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_1_Con1
        '
        Me.Label_TC_1_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_1_Con1.Location = New System.Drawing.Point(222, 5)
        Me.Label_TC_1_Con1.Name = "Label_TC_1_Con1"
        Me.Label_TC_1_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_1_Con1.TabIndex = 988
        Me.Label_TC_1_Con1.Text = " "
        '
        'Label_TC_1_Result1
        '
        Me.Label_TC_1_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_1_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_1_Result1.Location = New System.Drawing.Point(336, 7)
        Me.Label_TC_1_Result1.Name = "Label_TC_1_Result1"
        Me.Label_TC_1_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_1_Result1.TabIndex = 989
        Me.Label_TC_1_Result1.Text = "      -"
        '
        'Label_Stack_
        '
        Me.Label_Stack_.AutoSize = True
        Me.Label_Stack_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Stack_.Location = New System.Drawing.Point(19, 5)
        Me.Label_Stack_.Name = "Label_Stack_"
        Me.Label_Stack_.Size = New System.Drawing.Size(48, 17)
        Me.Label_Stack_.TabIndex = 29
        Me.Label_Stack_.Text = "Stack"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(104, 43)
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
        Me.Label61.Location = New System.Drawing.Point(159, 50)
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
        Me.Label62.Location = New System.Drawing.Point(287, 50)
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
        Me.Label63.Location = New System.Drawing.Point(218, 40)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(69, 37)
        Me.Label63.TabIndex = 1227
        Me.Label63.Text = "Console Value"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label93
        '
        Me.Label93.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Blue
        Me.Label93.Location = New System.Drawing.Point(466, 43)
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
        Me.Label124.Location = New System.Drawing.Point(580, 40)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(69, 37)
        Me.Label124.TabIndex = 1241
        Me.Label124.Text = "Console Value"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(562, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(0, 20)
        Me.Label9.TabIndex = 1246
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_TC_2_Row8
        '
        Me.Panel_TC_2_Row8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row8.Controls.Add(Me.Label_TC_2_Min8)
        Me.Panel_TC_2_Row8.Controls.Add(Me.TextBox_TC_2_Ref8)
        Me.Panel_TC_2_Row8.Controls.Add(Me.Label_TC_2_Max8)
        Me.Panel_TC_2_Row8.Controls.Add(Me.Label_TC_2_Con8)
        Me.Panel_TC_2_Row8.Controls.Add(Me.Label_TC_2_Result8)
        Me.Panel_TC_2_Row8.Location = New System.Drawing.Point(426, 274)
        Me.Panel_TC_2_Row8.Name = "Panel_TC_2_Row8"
        Me.Panel_TC_2_Row8.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row8.TabIndex = 1240
        '
        'Label_TC_2_Min8
        '
        Me.Label_TC_2_Min8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Min8.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min8.Name = "Label_TC_2_Min8"
        Me.Label_TC_2_Min8.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min8.TabIndex = 992
        Me.Label_TC_2_Min8.Text = " "
        Me.Label_TC_2_Min8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref8
        '
        Me.TextBox_TC_2_Ref8.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref8.Enabled = False
        Me.TextBox_TC_2_Ref8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref8.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref8.Name = "TextBox_TC_2_Ref8"
        Me.TextBox_TC_2_Ref8.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref8.TabIndex = 986
        Me.TextBox_TC_2_Ref8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max8
        '
        Me.Label_TC_2_Max8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Max8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Max8.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max8.Name = "Label_TC_2_Max8"
        Me.Label_TC_2_Max8.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max8.TabIndex = 991
        Me.Label_TC_2_Max8.Text = " "
        Me.Label_TC_2_Max8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con8
        '
        Me.Label_TC_2_Con8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con8.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con8.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con8.Name = "Label_TC_2_Con8"
        Me.Label_TC_2_Con8.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con8.TabIndex = 988
        Me.Label_TC_2_Con8.Text = " "
        '
        'Label_TC_2_Result8
        '
        Me.Label_TC_2_Result8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result8.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result8.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result8.Name = "Label_TC_2_Result8"
        Me.Label_TC_2_Result8.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result8.TabIndex = 989
        Me.Label_TC_2_Result8.Text = "      -"
        '
        'Panel_TC_2_Row7
        '
        Me.Panel_TC_2_Row7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row7.Controls.Add(Me.Label_TC_2_Min7)
        Me.Panel_TC_2_Row7.Controls.Add(Me.TextBox_TC_2_Ref7)
        Me.Panel_TC_2_Row7.Controls.Add(Me.Label_TC_2_Max7)
        Me.Panel_TC_2_Row7.Controls.Add(Me.Label_TC_2_Con7)
        Me.Panel_TC_2_Row7.Controls.Add(Me.Label_TC_2_Result7)
        Me.Panel_TC_2_Row7.Location = New System.Drawing.Point(426, 246)
        Me.Panel_TC_2_Row7.Name = "Panel_TC_2_Row7"
        Me.Panel_TC_2_Row7.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row7.TabIndex = 1239
        '
        'Label_TC_2_Min7
        '
        Me.Label_TC_2_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min7.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Min7.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min7.Name = "Label_TC_2_Min7"
        Me.Label_TC_2_Min7.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min7.TabIndex = 992
        Me.Label_TC_2_Min7.Text = " "
        Me.Label_TC_2_Min7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref7
        '
        Me.TextBox_TC_2_Ref7.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref7.Enabled = False
        Me.TextBox_TC_2_Ref7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref7.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref7.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref7.Name = "TextBox_TC_2_Ref7"
        Me.TextBox_TC_2_Ref7.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref7.TabIndex = 986
        Me.TextBox_TC_2_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max7
        '
        Me.Label_TC_2_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Max7.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Max7.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max7.Name = "Label_TC_2_Max7"
        Me.Label_TC_2_Max7.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max7.TabIndex = 991
        Me.Label_TC_2_Max7.Text = " "
        Me.Label_TC_2_Max7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con7
        '
        Me.Label_TC_2_Con7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con7.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con7.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con7.Name = "Label_TC_2_Con7"
        Me.Label_TC_2_Con7.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con7.TabIndex = 988
        Me.Label_TC_2_Con7.Text = " "
        '
        'Label_TC_2_Result7
        '
        Me.Label_TC_2_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result7.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result7.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result7.Name = "Label_TC_2_Result7"
        Me.Label_TC_2_Result7.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result7.TabIndex = 989
        Me.Label_TC_2_Result7.Text = "      -"
        '
        'Panel_TC_2_Row6
        '
        Me.Panel_TC_2_Row6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row6.Controls.Add(Me.Label_TC_2_Min6)
        Me.Panel_TC_2_Row6.Controls.Add(Me.TextBox_TC_2_Ref6)
        Me.Panel_TC_2_Row6.Controls.Add(Me.Label_TC_2_Max6)
        Me.Panel_TC_2_Row6.Controls.Add(Me.Label_TC_2_Con6)
        Me.Panel_TC_2_Row6.Controls.Add(Me.Label_TC_2_Result6)
        Me.Panel_TC_2_Row6.Location = New System.Drawing.Point(426, 218)
        Me.Panel_TC_2_Row6.Name = "Panel_TC_2_Row6"
        Me.Panel_TC_2_Row6.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row6.TabIndex = 1238
        '
        'Label_TC_2_Min6
        '
        Me.Label_TC_2_Min6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Min6.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min6.Name = "Label_TC_2_Min6"
        Me.Label_TC_2_Min6.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min6.TabIndex = 992
        Me.Label_TC_2_Min6.Text = " "
        Me.Label_TC_2_Min6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref6
        '
        Me.TextBox_TC_2_Ref6.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref6.Enabled = False
        Me.TextBox_TC_2_Ref6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref6.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref6.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref6.Name = "TextBox_TC_2_Ref6"
        Me.TextBox_TC_2_Ref6.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref6.TabIndex = 986
        Me.TextBox_TC_2_Ref6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max6
        '
        Me.Label_TC_2_Max6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Max6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Max6.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max6.Name = "Label_TC_2_Max6"
        Me.Label_TC_2_Max6.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max6.TabIndex = 991
        Me.Label_TC_2_Max6.Text = " "
        Me.Label_TC_2_Max6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con6
        '
        Me.Label_TC_2_Con6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con6.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con6.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con6.Name = "Label_TC_2_Con6"
        Me.Label_TC_2_Con6.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con6.TabIndex = 988
        Me.Label_TC_2_Con6.Text = " "
        '
        'Label_TC_2_Result6
        '
        Me.Label_TC_2_Result6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result6.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result6.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result6.Name = "Label_TC_2_Result6"
        Me.Label_TC_2_Result6.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result6.TabIndex = 989
        Me.Label_TC_2_Result6.Text = "      -"
        '
        'Panel_TC_2_Row5
        '
        Me.Panel_TC_2_Row5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row5.Controls.Add(Me.Label_TC_2_Min5)
        Me.Panel_TC_2_Row5.Controls.Add(Me.TextBox_TC_2_Ref5)
        Me.Panel_TC_2_Row5.Controls.Add(Me.Label_TC_2_Max5)
        Me.Panel_TC_2_Row5.Controls.Add(Me.Label_TC_2_Con5)
        Me.Panel_TC_2_Row5.Controls.Add(Me.Label_TC_2_Result5)
        Me.Panel_TC_2_Row5.Location = New System.Drawing.Point(426, 190)
        Me.Panel_TC_2_Row5.Name = "Panel_TC_2_Row5"
        Me.Panel_TC_2_Row5.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row5.TabIndex = 1237
        '
        'Label_TC_2_Min5
        '
        Me.Label_TC_2_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min5.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Min5.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min5.Name = "Label_TC_2_Min5"
        Me.Label_TC_2_Min5.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min5.TabIndex = 992
        Me.Label_TC_2_Min5.Text = " "
        Me.Label_TC_2_Min5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref5
        '
        Me.TextBox_TC_2_Ref5.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref5.Enabled = False
        Me.TextBox_TC_2_Ref5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref5.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref5.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref5.Name = "TextBox_TC_2_Ref5"
        Me.TextBox_TC_2_Ref5.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref5.TabIndex = 986
        Me.TextBox_TC_2_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max5
        '
        Me.Label_TC_2_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Max5.ForeColor = System.Drawing.Color.Purple
        Me.Label_TC_2_Max5.Location = New System.Drawing.Point(97, 5)
        Me.Label_TC_2_Max5.Name = "Label_TC_2_Max5"
        Me.Label_TC_2_Max5.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Max5.TabIndex = 991
        Me.Label_TC_2_Max5.Text = " "
        Me.Label_TC_2_Max5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_2_Con5
        '
        Me.Label_TC_2_Con5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Con5.ForeColor = System.Drawing.Color.Blue
        Me.Label_TC_2_Con5.Location = New System.Drawing.Point(169, 5)
        Me.Label_TC_2_Con5.Name = "Label_TC_2_Con5"
        Me.Label_TC_2_Con5.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Con5.TabIndex = 988
        Me.Label_TC_2_Con5.Text = " "
        '
        'Label_TC_2_Result5
        '
        Me.Label_TC_2_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Result5.ForeColor = System.Drawing.Color.Green
        Me.Label_TC_2_Result5.Location = New System.Drawing.Point(283, 7)
        Me.Label_TC_2_Result5.Name = "Label_TC_2_Result5"
        Me.Label_TC_2_Result5.Size = New System.Drawing.Size(56, 13)
        Me.Label_TC_2_Result5.TabIndex = 989
        Me.Label_TC_2_Result5.Text = "      -"
        '
        'Panel_TC_2_Row4
        '
        Me.Panel_TC_2_Row4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Panel_TC_2_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_TC_2_Row4.Controls.Add(Me.Label_TC_2_Min4)
        Me.Panel_TC_2_Row4.Controls.Add(Me.TextBox_TC_2_Ref4)
        Me.Panel_TC_2_Row4.Controls.Add(Me.Label_TC_2_Max4)
        Me.Panel_TC_2_Row4.Controls.Add(Me.Label_TC_2_Con4)
        Me.Panel_TC_2_Row4.Controls.Add(Me.Label_TC_2_Result4)
        Me.Panel_TC_2_Row4.Location = New System.Drawing.Point(426, 162)
        Me.Panel_TC_2_Row4.Name = "Panel_TC_2_Row4"
        Me.Panel_TC_2_Row4.Size = New System.Drawing.Size(365, 29)
        Me.Panel_TC_2_Row4.TabIndex = 1236
        '
        'Label_TC_2_Min4
        '
        Me.Label_TC_2_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_2_Min4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_TC_2_Min4.Location = New System.Drawing.Point(224, 5)
        Me.Label_TC_2_Min4.Name = "Label_TC_2_Min4"
        Me.Label_TC_2_Min4.Size = New System.Drawing.Size(49, 17)
        Me.Label_TC_2_Min4.TabIndex = 992
        Me.Label_TC_2_Min4.Text = " "
        Me.Label_TC_2_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_TC_2_Ref4
        '
        Me.TextBox_TC_2_Ref4.BackColor = System.Drawing.Color.White
        Me.TextBox_TC_2_Ref4.Enabled = False
        Me.TextBox_TC_2_Ref4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC_2_Ref4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TC_2_Ref4.Location = New System.Drawing.Point(46, 2)
        Me.TextBox_TC_2_Ref4.Name = "TextBox_TC_2_Ref4"
        Me.TextBox_TC_2_Ref4.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_TC_2_Ref4.TabIndex = 986
        Me.TextBox_TC_2_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_TC_2_Max4
        '
        Me.Label_TC_2_Max4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub

End Class
