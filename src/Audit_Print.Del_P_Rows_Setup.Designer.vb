Partial Class Audit_Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Audit_Print))
        Me.TextBox_Del_P_Var_Max.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Var_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Var_Max.Location = New System.Drawing.Point(308, 1)
        Me.TextBox_Del_P_Var_Max.Name = "TextBox_Del_P_Var_Max"
        Me.TextBox_Del_P_Var_Max.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_P_Var_Max.TabIndex = 918
        Me.TextBox_Del_P_Var_Max.Text = "0.150"
        Me.TextBox_Del_P_Var_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Delta_P_Unit
        '
        Me.Label_Delta_P_Unit.AutoSize = True
        Me.Label_Delta_P_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Delta_P_Unit.Location = New System.Drawing.Point(4, 31)
        Me.Label_Delta_P_Unit.Name = "Label_Delta_P_Unit"
        Me.Label_Delta_P_Unit.Size = New System.Drawing.Size(71, 17)
        Me.Label_Delta_P_Unit.TabIndex = 1255
        Me.Label_Delta_P_Unit.Text = "(in-H2O)"
        '
        'Label_Delta_P_Unit2
        '
        Me.Label_Delta_P_Unit2.AutoSize = True
        Me.Label_Delta_P_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Delta_P_Unit2.Location = New System.Drawing.Point(362, 2)
        Me.Label_Delta_P_Unit2.Name = "Label_Delta_P_Unit2"
        Me.Label_Delta_P_Unit2.Size = New System.Drawing.Size(52, 15)
        Me.Label_Delta_P_Unit2.TabIndex = 1222
        Me.Label_Delta_P_Unit2.Text = "in-H2O"
        Me.Label_Delta_P_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Location = New System.Drawing.Point(102, 15)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(47, 32)
        Me.Label118.TabIndex = 1007
        Me.Label118.Text = "Ref. Value"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(158, 26)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(55, 23)
        Me.Label115.TabIndex = 1005
        Me.Label115.Text = "(Max.)"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Location = New System.Drawing.Point(292, 26)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(55, 23)
        Me.Label116.TabIndex = 1006
        Me.Label116.Text = "(Min.)"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(221, 17)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(61, 32)
        Me.Label117.TabIndex = 1004
        Me.Label117.Text = "Console Value"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel_Del_P_Row7
        '
        Me.Panel_Del_P_Row7.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Min7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.TextBox_Del_P_Ref7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Max7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Con7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label48)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Result7)
        Me.Panel_Del_P_Row7.Location = New System.Drawing.Point(5, 218)
        Me.Panel_Del_P_Row7.Name = "Panel_Del_P_Row7"
        Me.Panel_Del_P_Row7.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_P_Row7.TabIndex = 999
        '
        'Label_Del_P_Min7
        '
        Me.Label_Del_P_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min7.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min7.Name = "Label_Del_P_Min7"
        Me.Label_Del_P_Min7.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min7.TabIndex = 992
        Me.Label_Del_P_Min7.Text = " "
        Me.Label_Del_P_Min7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref7
        '
        Me.TextBox_Del_P_Ref7.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref7.Enabled = False
        Me.TextBox_Del_P_Ref7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref7.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref7.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref7.Name = "TextBox_Del_P_Ref7"
        Me.TextBox_Del_P_Ref7.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref7.TabIndex = 986
        Me.TextBox_Del_P_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max7
        '
        Me.Label_Del_P_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max7.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max7.Name = "Label_Del_P_Max7"
        Me.Label_Del_P_Max7.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max7.TabIndex = 991
        Me.Label_Del_P_Max7.Text = " "
        Me.Label_Del_P_Max7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con7
        '
        Me.Label_Del_P_Con7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con7.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con7.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con7.Name = "Label_Del_P_Con7"
        Me.Label_Del_P_Con7.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con7.TabIndex = 988
        Me.Label_Del_P_Con7.Text = " "
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Teal
        Me.Label48.Location = New System.Drawing.Point(14, 5)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(55, 17)
        Me.Label48.TabIndex = 990
        Me.Label48.Text = "(-) Hi+"
        '
        'Label_Del_P_Result7
        '
        Me.Label_Del_P_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result7.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result7.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result7.Name = "Label_Del_P_Result7"
        Me.Label_Del_P_Result7.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result7.TabIndex = 989
        Me.Label_Del_P_Result7.Text = "      -"
        '
        'Panel_Del_P_Row6
        '
        Me.Panel_Del_P_Row6.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Min6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.TextBox_Del_P_Ref6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Max6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Con6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label55)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Result6)
        Me.Panel_Del_P_Row6.Location = New System.Drawing.Point(5, 190)
        Me.Panel_Del_P_Row6.Name = "Panel_Del_P_Row6"
        Me.Panel_Del_P_Row6.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_P_Row6.TabIndex = 998
        '
        'Label_Del_P_Min6
        '
        Me.Label_Del_P_Min6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min6.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min6.Name = "Label_Del_P_Min6"
        Me.Label_Del_P_Min6.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min6.TabIndex = 992
        Me.Label_Del_P_Min6.Text = " "
        Me.Label_Del_P_Min6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref6
        '
        Me.TextBox_Del_P_Ref6.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref6.Enabled = False
        Me.TextBox_Del_P_Ref6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref6.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref6.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref6.Name = "TextBox_Del_P_Ref6"
        Me.TextBox_Del_P_Ref6.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref6.TabIndex = 986
        Me.TextBox_Del_P_Ref6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max6
        '
        Me.Label_Del_P_Max6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max6.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max6.Name = "Label_Del_P_Max6"
        Me.Label_Del_P_Max6.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max6.TabIndex = 991
        Me.Label_Del_P_Max6.Text = " "
        Me.Label_Del_P_Max6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con6
        '
        Me.Label_Del_P_Con6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con6.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con6.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con6.Name = "Label_Del_P_Con6"
        Me.Label_Del_P_Con6.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con6.TabIndex = 988
        Me.Label_Del_P_Con6.Text = " "
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Teal
        Me.Label55.Location = New System.Drawing.Point(14, 5)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 17)
        Me.Label55.TabIndex = 990
        Me.Label55.Text = "(-) Mid+"
        '
        'Label_Del_P_Result6
        '
        Me.Label_Del_P_Result6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result6.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result6.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result6.Name = "Label_Del_P_Result6"
        Me.Label_Del_P_Result6.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result6.TabIndex = 989
        Me.Label_Del_P_Result6.Text = "      -"
        '
        'Panel_Del_P_Row5
        '
        Me.Panel_Del_P_Row5.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Min5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.TextBox_Del_P_Ref5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Max5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Con5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label111)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Result5)
        Me.Panel_Del_P_Row5.Location = New System.Drawing.Point(5, 162)
        Me.Panel_Del_P_Row5.Name = "Panel_Del_P_Row5"
        Me.Panel_Del_P_Row5.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_P_Row5.TabIndex = 997
        '
        'Label_Del_P_Min5
        '
        Me.Label_Del_P_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min5.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min5.Name = "Label_Del_P_Min5"
        Me.Label_Del_P_Min5.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min5.TabIndex = 992
        Me.Label_Del_P_Min5.Text = " "
        Me.Label_Del_P_Min5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref5
        '
        Me.TextBox_Del_P_Ref5.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref5.Enabled = False
        Me.TextBox_Del_P_Ref5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref5.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref5.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref5.Name = "TextBox_Del_P_Ref5"
        Me.TextBox_Del_P_Ref5.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref5.TabIndex = 986
        Me.TextBox_Del_P_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max5
        '
        Me.Label_Del_P_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max5.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max5.Name = "Label_Del_P_Max5"
        Me.Label_Del_P_Max5.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max5.TabIndex = 991
        Me.Label_Del_P_Max5.Text = " "
        Me.Label_Del_P_Max5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con5
        '
        Me.Label_Del_P_Con5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con5.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con5.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con5.Name = "Label_Del_P_Con5"
        Me.Label_Del_P_Con5.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con5.TabIndex = 988
        Me.Label_Del_P_Con5.Text = " "
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Teal
        Me.Label111.Location = New System.Drawing.Point(14, 5)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(58, 17)
        Me.Label111.TabIndex = 990
        Me.Label111.Text = "(-) Lo+"
        '
        'Label_Del_P_Result5
        '
        Me.Label_Del_P_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result5.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result5.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result5.Name = "Label_Del_P_Result5"
        Me.Label_Del_P_Result5.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result5.TabIndex = 989
        Me.Label_Del_P_Result5.Text = "      -"
        '
        'Panel_Del_P_Row4
        '
        Me.Panel_Del_P_Row4.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Min4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.TextBox_Del_P_Ref4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Max4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Con4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label26)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Result4)
        Me.Panel_Del_P_Row4.Location = New System.Drawing.Point(5, 134)
        Me.Panel_Del_P_Row4.Name = "Panel_Del_P_Row4"
        Me.Panel_Del_P_Row4.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_P_Row4.TabIndex = 996
        '
        'Label_Del_P_Min4
        '
        Me.Label_Del_P_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min4.Location = New System.Drawing.Point(289, 5)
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
        Me.TextBox_Del_P_Ref4.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref4.Name = "TextBox_Del_P_Ref4"
        Me.TextBox_Del_P_Ref4.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref4.TabIndex = 986
        Me.TextBox_Del_P_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max4
        '
        Me.Label_Del_P_Max4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max4.Location = New System.Drawing.Point(155, 5)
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
        Me.Label_Del_P_Con4.Location = New System.Drawing.Point(223, 5)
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
        Me.Label26.Location = New System.Drawing.Point(14, 5)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(58, 17)
        Me.Label26.TabIndex = 990
        Me.Label26.Text = "(+) Hi+"
        '
        'Label_Del_P_Result4
        '
        Me.Label_Del_P_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result4.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result4.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result4.Name = "Label_Del_P_Result4"
        Me.Label_Del_P_Result4.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result4.TabIndex = 989
        Me.Label_Del_P_Result4.Text = "      -"
        '
        'Panel_Del_P_Row3
        '
        Me.Panel_Del_P_Row3.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Min3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.TextBox_Del_P_Ref3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Max3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Con3)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label34)
        Me.Panel_Del_P_Row3.Controls.Add(Me.Label_Del_P_Result3)
        Me.Panel_Del_P_Row3.Location = New System.Drawing.Point(5, 106)
        Me.Panel_Del_P_Row3.Name = "Panel_Del_P_Row3"
        Me.Panel_Del_P_Row3.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_P_Row3.TabIndex = 995
        '
        'Label_Del_P_Min3
        '
        Me.Label_Del_P_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min3.Location = New System.Drawing.Point(289, 5)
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
        Me.TextBox_Del_P_Ref3.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref3.Name = "TextBox_Del_P_Ref3"
        Me.TextBox_Del_P_Ref3.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref3.TabIndex = 986
        Me.TextBox_Del_P_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max3
        '
        Me.Label_Del_P_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max3.Location = New System.Drawing.Point(155, 5)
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
        Me.Label_Del_P_Con3.Location = New System.Drawing.Point(223, 5)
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
        Me.Label34.Location = New System.Drawing.Point(14, 5)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(68, 17)
        Me.Label34.TabIndex = 990
        Me.Label34.Text = "(+) Mid+"
        '
        'Label_Del_P_Result3
        '
        Me.Label_Del_P_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result3.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result3.Name = "Label_Del_P_Result3"
        Me.Label_Del_P_Result3.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result3.TabIndex = 989
        Me.Label_Del_P_Result3.Text = "      -"
        '
        'Panel_Del_P_Row2
        '
        Me.Panel_Del_P_Row2.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Min2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.TextBox_Del_P_Ref2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Max2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Con2)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label17)
        Me.Panel_Del_P_Row2.Controls.Add(Me.Label_Del_P_Result2)
        Me.Panel_Del_P_Row2.Location = New System.Drawing.Point(5, 78)
        Me.Panel_Del_P_Row2.Name = "Panel_Del_P_Row2"
        Me.Panel_Del_P_Row2.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_P_Row2.TabIndex = 994
        '
        'Label_Del_P_Min2
        '
        Me.Label_Del_P_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min2.Location = New System.Drawing.Point(289, 5)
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
        Me.TextBox_Del_P_Ref2.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref2.Name = "TextBox_Del_P_Ref2"
        Me.TextBox_Del_P_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref2.TabIndex = 986
        Me.TextBox_Del_P_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max2
        '
        Me.Label_Del_P_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max2.Location = New System.Drawing.Point(155, 5)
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
        Me.Label_Del_P_Con2.Location = New System.Drawing.Point(223, 5)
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
        Me.Label17.Location = New System.Drawing.Point(14, 5)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(61, 17)
        Me.Label17.TabIndex = 990
        Me.Label17.Text = "(+) Lo+"
        '
        'Label_Del_P_Result2
        '
        Me.Label_Del_P_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result2.Location = New System.Drawing.Point(348, 7)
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
        Me.Label_Delta_P.Location = New System.Drawing.Point(6, 9)
        Me.Label_Delta_P.Name = "Label_Delta_P"
        Me.Label_Delta_P.Size = New System.Drawing.Size(71, 22)
        Me.Label_Delta_P.TabIndex = 141
        Me.Label_Delta_P.Text = "Delta-P"
        '
        'Panel_Del_H
        '
        Me.Panel_Del_H.BackColor = System.Drawing.Color.LightCyan
        Me.Panel_Del_H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H.Controls.Add(Me.Panel10)
        Me.Panel_Del_H.Controls.Add(Me.Panel11)
        Me.Panel_Del_H.Controls.Add(Me.Panel12)
        Me.Panel_Del_H.Controls.Add(Me.PictureBox_Del_H)
        Me.Panel_Del_H.Controls.Add(Me.Label_Delta_H_Unit)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row1)
        Me.Panel_Del_H.Controls.Add(Me.TextBox_Del_H_Var_Max)
        Me.Panel_Del_H.Controls.Add(Me.Label_Delta_H_Unit2)
        Me.Panel_Del_H.Controls.Add(Me.Label28)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row4)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row3)
        Me.Panel_Del_H.Controls.Add(Me.Panel_Del_H_Row2)
        Me.Panel_Del_H.Controls.Add(Me.Label_Del_H)
        Me.Panel_Del_H.Location = New System.Drawing.Point(805, 681)
        Me.Panel_Del_H.Name = "Panel_Del_H"
        Me.Panel_Del_H.Size = New System.Drawing.Size(424, 226)
        Me.Panel_Del_H.TabIndex = 1017
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.MistyRose
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label_Del_H_Min7)
        Me.Panel10.Controls.Add(Me.TextBox_Del_H_Ref7)
        Me.Panel10.Controls.Add(Me.Label_Del_H_Max7)
        Me.Panel10.Controls.Add(Me.Label_Del_H_Con7)
        Me.Panel10.Controls.Add(Me.Label45)
        Me.Panel10.Controls.Add(Me.Label_Del_H_Result7)
        Me.Panel10.Location = New System.Drawing.Point(6, 192)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(410, 29)
        Me.Panel10.TabIndex = 1268
        '
        'Label_Del_H_Min7
        '
        Me.Label_Del_H_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min7.Location = New System.Drawing.Point(291, 5)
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
        Me.TextBox_Del_H_Ref7.Location = New System.Drawing.Point(98, 2)
        Me.TextBox_Del_H_Ref7.Name = "TextBox_Del_H_Ref7"
        Me.TextBox_Del_H_Ref7.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref7.TabIndex = 986
        Me.TextBox_Del_H_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max7
        '
        Me.Label_Del_H_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max7.Location = New System.Drawing.Point(157, 5)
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
        Me.Label_Del_H_Con7.Location = New System.Drawing.Point(225, 5)
        Me.Label_Del_H_Con7.Name = "Label_Del_H_Con7"
        Me.Label_Del_H_Con7.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con7.TabIndex = 988
        Me.Label_Del_H_Con7.Text = " "
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Teal
        Me.Label45.Location = New System.Drawing.Point(20, 5)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(52, 17)
        Me.Label45.TabIndex = 990
        Me.Label45.Text = "(-) Hi-"
        '
        'Label_Del_H_Result7
        '
        Me.Label_Del_H_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result7.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result7.Location = New System.Drawing.Point(350, 7)
        Me.Label_Del_H_Result7.Name = "Label_Del_H_Result7"
        Me.Label_Del_H_Result7.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result7.TabIndex = 989
        Me.Label_Del_H_Result7.Text = "      -"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.MistyRose
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.Label_Del_H_Min6)
        Me.Panel11.Controls.Add(Me.TextBox_Del_H_Ref6)
        Me.Panel11.Controls.Add(Me.Label_Del_H_Max6)
        Me.Panel11.Controls.Add(Me.Label_Del_H_Con6)
        Me.Panel11.Controls.Add(Me.Label69)
        Me.Panel11.Controls.Add(Me.Label_Del_H_Result6)
        Me.Panel11.Location = New System.Drawing.Point(6, 165)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(410, 29)
        Me.Panel11.TabIndex = 1267
        '
        'Label_Del_H_Min6
        '
        Me.Label_Del_H_Min6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min6.Location = New System.Drawing.Point(291, 5)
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
        Me.TextBox_Del_H_Ref6.Location = New System.Drawing.Point(98, 2)
        Me.TextBox_Del_H_Ref6.Name = "TextBox_Del_H_Ref6"
        Me.TextBox_Del_H_Ref6.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref6.TabIndex = 986
        Me.TextBox_Del_H_Ref6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max6
        '
        Me.Label_Del_H_Max6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max6.Location = New System.Drawing.Point(157, 5)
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
        Me.Label_Del_H_Con6.Location = New System.Drawing.Point(225, 5)
        Me.Label_Del_H_Con6.Name = "Label_Del_H_Con6"
        Me.Label_Del_H_Con6.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con6.TabIndex = 988
        Me.Label_Del_H_Con6.Text = " "
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Teal
        Me.Label69.Location = New System.Drawing.Point(20, 5)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(62, 17)
        Me.Label69.TabIndex = 990
        Me.Label69.Text = "(-) Mid-"
        '
        'Label_Del_H_Result6
        '
        Me.Label_Del_H_Result6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result6.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result6.Location = New System.Drawing.Point(350, 7)
        Me.Label_Del_H_Result6.Name = "Label_Del_H_Result6"
        Me.Label_Del_H_Result6.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result6.TabIndex = 989
        Me.Label_Del_H_Result6.Text = "      -"
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.MistyRose
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label_Del_H_Min5)
        Me.Panel12.Controls.Add(Me.TextBox_Del_H_Ref5)
        Me.Panel12.Controls.Add(Me.Label_Del_H_Max5)
        Me.Panel12.Controls.Add(Me.Label_Del_H_Con5)
        Me.Panel12.Controls.Add(Me.Label82)
        Me.Panel12.Controls.Add(Me.Label_Del_H_Result5)
        Me.Panel12.Location = New System.Drawing.Point(6, 137)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(410, 29)
        Me.Panel12.TabIndex = 1266
        '
        'Label_Del_H_Min5
        '
        Me.Label_Del_H_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min5.Location = New System.Drawing.Point(291, 5)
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
        Me.TextBox_Del_H_Ref5.Location = New System.Drawing.Point(98, 2)
        Me.TextBox_Del_H_Ref5.Name = "TextBox_Del_H_Ref5"
        Me.TextBox_Del_H_Ref5.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref5.TabIndex = 986
        Me.TextBox_Del_H_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max5
        '
        Me.Label_Del_H_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max5.Location = New System.Drawing.Point(157, 5)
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
        Me.Label_Del_H_Con5.Location = New System.Drawing.Point(225, 5)
        Me.Label_Del_H_Con5.Name = "Label_Del_H_Con5"
        Me.Label_Del_H_Con5.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con5.TabIndex = 988
        Me.Label_Del_H_Con5.Text = " "
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Teal
        Me.Label82.Location = New System.Drawing.Point(20, 5)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(55, 17)
        Me.Label82.TabIndex = 990
        Me.Label82.Text = "(-) Lo-"
        '
        'Label_Del_H_Result5
        '
        Me.Label_Del_H_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result5.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result5.Location = New System.Drawing.Point(350, 7)
        Me.Label_Del_H_Result5.Name = "Label_Del_H_Result5"
        Me.Label_Del_H_Result5.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result5.TabIndex = 989
        Me.Label_Del_H_Result5.Text = "      -"
        '
        'PictureBox_Del_H
        '
        Me.PictureBox_Del_H.Image = CType(resources.GetObject("PictureBox_Del_H.Image"), System.Drawing.Image)
        Me.PictureBox_Del_H.Location = New System.Drawing.Point(83, 2)
        Me.PictureBox_Del_H.Name = "PictureBox_Del_H"
        Me.PictureBox_Del_H.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Del_H.TabIndex = 1265
        Me.PictureBox_Del_H.TabStop = False
        Me.PictureBox_Del_H.Visible = False
        '
        'Label_Delta_H_Unit
        '
        Me.Label_Delta_H_Unit.AutoSize = True
        Me.Label_Delta_H_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Delta_H_Unit.Location = New System.Drawing.Point(106, 4)
        Me.Label_Delta_H_Unit.Name = "Label_Delta_H_Unit"
        Me.Label_Delta_H_Unit.Size = New System.Drawing.Size(62, 15)
        Me.Label_Delta_H_Unit.TabIndex = 1256
        Me.Label_Delta_H_Unit.Text = "(in-H2O)"
        '
        'Panel_Del_H_Row1
        '
        Me.Panel_Del_H_Row1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_H_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label39)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Min1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.TextBox_Del_H_Ref1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Max1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Con1)
        Me.Panel_Del_H_Row1.Controls.Add(Me.Label_Del_H_Result1)
        Me.Panel_Del_H_Row1.Location = New System.Drawing.Point(6, 26)
        Me.Panel_Del_H_Row1.Name = "Panel_Del_H_Row1"
        Me.Panel_Del_H_Row1.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_H_Row1.TabIndex = 1010
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Teal
        Me.Label39.Location = New System.Drawing.Point(20, 5)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(48, 17)
        Me.Label39.TabIndex = 993
        Me.Label39.Text = "Zero-"
        '
        'Label_Del_H_Min1
        '
        Me.Label_Del_H_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min1.Location = New System.Drawing.Point(291, 5)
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
        Me.TextBox_Del_H_Ref1.Location = New System.Drawing.Point(98, 2)
        Me.TextBox_Del_H_Ref1.Name = "TextBox_Del_H_Ref1"
        Me.TextBox_Del_H_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref1.TabIndex = 986
    End Sub
End Class
