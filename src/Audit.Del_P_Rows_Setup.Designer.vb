Partial Class Audit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'Button_Del_P13
        '
        Me.Button_Del_P13.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P13.TabIndex = 987
        Me.Button_Del_P13.Text = "Accept"
        Me.Button_Del_P13.UseVisualStyleBackColor = True
        Me.Button_Del_P13.Visible = False
        '
        'Label_Del_P_Min13
        '
        Me.Label_Del_P_Min13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min13.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min13.Location = New System.Drawing.Point(250, 5)
        Me.Label_Del_P_Min13.Name = "Label_Del_P_Min13"
        Me.Label_Del_P_Min13.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min13.TabIndex = 992
        Me.Label_Del_P_Min13.Text = " "
        Me.Label_Del_P_Min13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref13
        '
        Me.TextBox_Del_P_Ref13.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref13.Enabled = False
        Me.TextBox_Del_P_Ref13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref13.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref13.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref13.Name = "TextBox_Del_P_Ref13"
        Me.TextBox_Del_P_Ref13.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref13.TabIndex = 986
        Me.TextBox_Del_P_Ref13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max13
        '
        Me.Label_Del_P_Max13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max13.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max13.Location = New System.Drawing.Point(123, 5)
        Me.Label_Del_P_Max13.Name = "Label_Del_P_Max13"
        Me.Label_Del_P_Max13.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max13.TabIndex = 991
        Me.Label_Del_P_Max13.Text = " "
        Me.Label_Del_P_Max13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con13
        '
        Me.Label_Del_P_Con13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con13.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con13.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con13.Name = "Label_Del_P_Con13"
        Me.Label_Del_P_Con13.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con13.TabIndex = 988
        Me.Label_Del_P_Con13.Text = " "
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Teal
        Me.Label88.Location = New System.Drawing.Point(3, 5)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(62, 17)
        Me.Label88.TabIndex = 990
        Me.Label88.Text = "(-) Mid-"
        '
        'Label_Del_P_Result13
        '
        Me.Label_Del_P_Result13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result13.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result13.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result13.Name = "Label_Del_P_Result13"
        Me.Label_Del_P_Result13.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result13.TabIndex = 989
        Me.Label_Del_P_Result13.Text = "      -"
        '
        'Panel_Del_P_Row12
        '
        Me.Panel_Del_P_Row12.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row12.Controls.Add(Me.Button_Del_P12)
        Me.Panel_Del_P_Row12.Controls.Add(Me.Label_Del_P_Min12)
        Me.Panel_Del_P_Row12.Controls.Add(Me.TextBox_Del_P_Ref12)
        Me.Panel_Del_P_Row12.Controls.Add(Me.Label_Del_P_Max12)
        Me.Panel_Del_P_Row12.Controls.Add(Me.Label_Del_P_Con12)
        Me.Panel_Del_P_Row12.Controls.Add(Me.Label95)
        Me.Panel_Del_P_Row12.Controls.Add(Me.Label_Del_P_Result12)
        Me.Panel_Del_P_Row12.Location = New System.Drawing.Point(463, 196)
        Me.Panel_Del_P_Row12.Name = "Panel_Del_P_Row12"
        Me.Panel_Del_P_Row12.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row12.TabIndex = 1267
        '
        'Button_Del_P12
        '
        Me.Button_Del_P12.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P12.Name = "Button_Del_P12"
        Me.Button_Del_P12.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P12.TabIndex = 987
        Me.Button_Del_P12.Text = "Accept"
        Me.Button_Del_P12.UseVisualStyleBackColor = True
        Me.Button_Del_P12.Visible = False
        '
        'Label_Del_P_Min12
        '
        Me.Label_Del_P_Min12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min12.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min12.Location = New System.Drawing.Point(250, 5)
        Me.Label_Del_P_Min12.Name = "Label_Del_P_Min12"
        Me.Label_Del_P_Min12.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min12.TabIndex = 992
        Me.Label_Del_P_Min12.Text = " "
        Me.Label_Del_P_Min12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref12
        '
        Me.TextBox_Del_P_Ref12.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref12.Enabled = False
        Me.TextBox_Del_P_Ref12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref12.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref12.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref12.Name = "TextBox_Del_P_Ref12"
        Me.TextBox_Del_P_Ref12.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref12.TabIndex = 986
        Me.TextBox_Del_P_Ref12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max12
        '
        Me.Label_Del_P_Max12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max12.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max12.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con12.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con12.Name = "Label_Del_P_Con12"
        Me.Label_Del_P_Con12.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con12.TabIndex = 988
        Me.Label_Del_P_Con12.Text = " "
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Teal
        Me.Label95.Location = New System.Drawing.Point(3, 5)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(55, 17)
        Me.Label95.TabIndex = 990
        Me.Label95.Text = "(-) Lo-"
        '
        'Label_Del_P_Result12
        '
        Me.Label_Del_P_Result12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result12.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result12.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result12.Name = "Label_Del_P_Result12"
        Me.Label_Del_P_Result12.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result12.TabIndex = 989
        Me.Label_Del_P_Result12.Text = "      -"
        '
        'Panel_Del_P_Row11
        '
        Me.Panel_Del_P_Row11.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row11.Controls.Add(Me.Button_Del_P11)
        Me.Panel_Del_P_Row11.Controls.Add(Me.Label_Del_P_Min11)
        Me.Panel_Del_P_Row11.Controls.Add(Me.TextBox_Del_P_Ref11)
        Me.Panel_Del_P_Row11.Controls.Add(Me.Label_Del_P_Max11)
        Me.Panel_Del_P_Row11.Controls.Add(Me.Label_Del_P_Con11)
        Me.Panel_Del_P_Row11.Controls.Add(Me.Label103)
        Me.Panel_Del_P_Row11.Controls.Add(Me.Label_Del_P_Result11)
        Me.Panel_Del_P_Row11.Location = New System.Drawing.Point(463, 168)
        Me.Panel_Del_P_Row11.Name = "Panel_Del_P_Row11"
        Me.Panel_Del_P_Row11.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row11.TabIndex = 1266
        '
        'Button_Del_P11
        '
        Me.Button_Del_P11.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P11.Name = "Button_Del_P11"
        Me.Button_Del_P11.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P11.TabIndex = 987
        Me.Button_Del_P11.Text = "Accept"
        Me.Button_Del_P11.UseVisualStyleBackColor = True
        Me.Button_Del_P11.Visible = False
        '
        'Label_Del_P_Min11
        '
        Me.Label_Del_P_Min11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min11.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min11.Location = New System.Drawing.Point(250, 5)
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
        Me.TextBox_Del_P_Ref11.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref11.Name = "TextBox_Del_P_Ref11"
        Me.TextBox_Del_P_Ref11.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref11.TabIndex = 986
        Me.TextBox_Del_P_Ref11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max11
        '
        Me.Label_Del_P_Max11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max11.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max11.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con11.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con11.Name = "Label_Del_P_Con11"
        Me.Label_Del_P_Con11.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con11.TabIndex = 988
        Me.Label_Del_P_Con11.Text = " "
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Teal
        Me.Label103.Location = New System.Drawing.Point(3, 5)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(55, 17)
        Me.Label103.TabIndex = 990
        Me.Label103.Text = "(+) Hi-"
        '
        'Label_Del_P_Result11
        '
        Me.Label_Del_P_Result11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result11.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result11.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result11.Name = "Label_Del_P_Result11"
        Me.Label_Del_P_Result11.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result11.TabIndex = 989
        Me.Label_Del_P_Result11.Text = "      -"
        '
        'Panel_Del_P_Row10
        '
        Me.Panel_Del_P_Row10.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row10.Controls.Add(Me.Button_Del_P10)
        Me.Panel_Del_P_Row10.Controls.Add(Me.Label_Del_P_Min10)
        Me.Panel_Del_P_Row10.Controls.Add(Me.TextBox_Del_P_Ref10)
        Me.Panel_Del_P_Row10.Controls.Add(Me.Label_Del_P_Max10)
        Me.Panel_Del_P_Row10.Controls.Add(Me.Label_Del_P_Con10)
        Me.Panel_Del_P_Row10.Controls.Add(Me.Label110)
        Me.Panel_Del_P_Row10.Controls.Add(Me.Label_Del_P_Result10)
        Me.Panel_Del_P_Row10.Location = New System.Drawing.Point(463, 140)
        Me.Panel_Del_P_Row10.Name = "Panel_Del_P_Row10"
        Me.Panel_Del_P_Row10.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row10.TabIndex = 1265
        '
        'Button_Del_P10
        '
        Me.Button_Del_P10.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P10.Name = "Button_Del_P10"
        Me.Button_Del_P10.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P10.TabIndex = 987
        Me.Button_Del_P10.Text = "Accept"
        Me.Button_Del_P10.UseVisualStyleBackColor = True
        Me.Button_Del_P10.Visible = False
        '
        'Label_Del_P_Min10
        '
        Me.Label_Del_P_Min10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min10.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min10.Location = New System.Drawing.Point(250, 5)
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
        Me.TextBox_Del_P_Ref10.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref10.Name = "TextBox_Del_P_Ref10"
        Me.TextBox_Del_P_Ref10.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref10.TabIndex = 986
        Me.TextBox_Del_P_Ref10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max10
        '
        Me.Label_Del_P_Max10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max10.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max10.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con10.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con10.Name = "Label_Del_P_Con10"
        Me.Label_Del_P_Con10.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con10.TabIndex = 988
        Me.Label_Del_P_Con10.Text = " "
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Teal
        Me.Label110.Location = New System.Drawing.Point(3, 5)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(65, 17)
        Me.Label110.TabIndex = 990
        Me.Label110.Text = "(+) Mid-"
        '
        'Label_Del_P_Result10
        '
        Me.Label_Del_P_Result10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result10.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result10.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result10.Name = "Label_Del_P_Result10"
        Me.Label_Del_P_Result10.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result10.TabIndex = 989
        Me.Label_Del_P_Result10.Text = "      -"
        '
        'Panel_Del_P_Row9
        '
        Me.Panel_Del_P_Row9.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row9.Controls.Add(Me.Button_Del_P9)
        Me.Panel_Del_P_Row9.Controls.Add(Me.Label_Del_P_Min9)
        Me.Panel_Del_P_Row9.Controls.Add(Me.TextBox_Del_P_Ref9)
        Me.Panel_Del_P_Row9.Controls.Add(Me.Label_Del_P_Max9)
        Me.Panel_Del_P_Row9.Controls.Add(Me.Label_Del_P_Con9)
        Me.Panel_Del_P_Row9.Controls.Add(Me.Label122)
        Me.Panel_Del_P_Row9.Controls.Add(Me.Label_Del_P_Result9)
        Me.Panel_Del_P_Row9.Location = New System.Drawing.Point(463, 112)
        Me.Panel_Del_P_Row9.Name = "Panel_Del_P_Row9"
        Me.Panel_Del_P_Row9.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row9.TabIndex = 1264
        '
        'Button_Del_P9
        '
        Me.Button_Del_P9.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P9.Name = "Button_Del_P9"
        Me.Button_Del_P9.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P9.TabIndex = 987
        Me.Button_Del_P9.Text = "Accept"
        Me.Button_Del_P9.UseVisualStyleBackColor = True
        Me.Button_Del_P9.Visible = False
        '
        'Label_Del_P_Min9
        '
        Me.Label_Del_P_Min9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min9.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min9.Location = New System.Drawing.Point(250, 5)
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
        Me.TextBox_Del_P_Ref9.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref9.Name = "TextBox_Del_P_Ref9"
        Me.TextBox_Del_P_Ref9.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref9.TabIndex = 986
        Me.TextBox_Del_P_Ref9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max9
        '
        Me.Label_Del_P_Max9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max9.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max9.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con9.Location = New System.Drawing.Point(195, 5)
        Me.Label_Del_P_Con9.Name = "Label_Del_P_Con9"
        Me.Label_Del_P_Con9.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con9.TabIndex = 988
        Me.Label_Del_P_Con9.Text = " "
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Teal
        Me.Label122.Location = New System.Drawing.Point(3, 5)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(58, 17)
        Me.Label122.TabIndex = 990
        Me.Label122.Text = "(+) Lo-"
        '
        'Label_Del_P_Result9
        '
        Me.Label_Del_P_Result9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result9.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result9.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result9.Name = "Label_Del_P_Result9"
        Me.Label_Del_P_Result9.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result9.TabIndex = 989
        Me.Label_Del_P_Result9.Text = "      -"
        '
        'PictureBox_Del_P
        '
        Me.PictureBox_Del_P.Image = My.Resources.Resources.Check_AntiqueWhite
        Me.PictureBox_Del_P.Location = New System.Drawing.Point(79, 4)
        Me.PictureBox_Del_P.Name = "PictureBox_Del_P"
        Me.PictureBox_Del_P.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_Del_P.TabIndex = 1261
        Me.PictureBox_Del_P.TabStop = False
        Me.PictureBox_Del_P.Visible = False
        '
        'TextBox_Del_P_Var_Max
        '
        Me.TextBox_Del_P_Var_Max.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Del_P_Var_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Var_Max.Location = New System.Drawing.Point(295, 4)
        Me.TextBox_Del_P_Var_Max.Margin = New System.Windows.Forms.Padding(1)
        Me.TextBox_Del_P_Var_Max.Name = "TextBox_Del_P_Var_Max"
        Me.TextBox_Del_P_Var_Max.Size = New System.Drawing.Size(62, 23)
        Me.TextBox_Del_P_Var_Max.TabIndex = 918
        Me.TextBox_Del_P_Var_Max.Text = "0.157"
        Me.TextBox_Del_P_Var_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Delta_P_Unit
        '
        Me.Label_Delta_P_Unit.AutoSize = True
        Me.Label_Delta_P_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Delta_P_Unit.Location = New System.Drawing.Point(5, 26)
        Me.Label_Delta_P_Unit.Name = "Label_Delta_P_Unit"
        Me.Label_Delta_P_Unit.Size = New System.Drawing.Size(71, 17)
        Me.Label_Delta_P_Unit.TabIndex = 1255
        Me.Label_Delta_P_Unit.Text = "(in-H2O)"
        '
        'Label_Delta_P_Unit2
        '
        Me.Label_Delta_P_Unit2.AutoSize = True
        Me.Label_Delta_P_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Delta_P_Unit2.Location = New System.Drawing.Point(354, 6)
        Me.Label_Delta_P_Unit2.Name = "Label_Delta_P_Unit2"
        Me.Label_Delta_P_Unit2.Size = New System.Drawing.Size(38, 17)
        Me.Label_Delta_P_Unit2.TabIndex = 1222
        Me.Label_Delta_P_Unit2.Text = "inch"
        Me.Label_Delta_P_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Del_P_Accept
        '
        Me.Button_Del_P_Accept.Location = New System.Drawing.Point(425, 3)
        Me.Button_Del_P_Accept.Name = "Button_Del_P_Accept"
        Me.Button_Del_P_Accept.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P_Accept.TabIndex = 1008
        Me.Button_Del_P_Accept.Text = "Accept"
        Me.Button_Del_P_Accept.UseVisualStyleBackColor = True
        '
        'Panel_Del_P_Row1
        '
        Me.Panel_Del_P_Row1.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row1.Controls.Add(Me.Button_Del_P1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Min1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.TextBox_Del_P_Ref1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Max1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Con1)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label19)
        Me.Panel_Del_P_Row1.Controls.Add(Me.Label_Del_P_Result1)
        Me.Panel_Del_P_Row1.Location = New System.Drawing.Point(7, 84)
        Me.Panel_Del_P_Row1.Name = "Panel_Del_P_Row1"
        Me.Panel_Del_P_Row1.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row1.TabIndex = 993
        '
        'Button_Del_P1
        '
        Me.Button_Del_P1.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P1.Name = "Button_Del_P1"
        Me.Button_Del_P1.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P1.TabIndex = 987
        Me.Button_Del_P1.Text = "Accept"
        Me.Button_Del_P1.UseVisualStyleBackColor = True
        Me.Button_Del_P1.Visible = False
        '
        'Label_Del_P_Min1
        '
        Me.Label_Del_P_Min1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min1.Location = New System.Drawing.Point(250, 5)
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
        Me.TextBox_Del_P_Ref1.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref1.Name = "TextBox_Del_P_Ref1"
        Me.TextBox_Del_P_Ref1.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref1.TabIndex = 986
        Me.TextBox_Del_P_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max1
        '
        Me.Label_Del_P_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max1.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con1.Location = New System.Drawing.Point(195, 5)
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
        Me.Label19.Location = New System.Drawing.Point(3, 5)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(51, 17)
        Me.Label19.TabIndex = 990
        Me.Label19.Text = "Zero+"
        '
        'Label_Del_P_Result1
        '
        Me.Label_Del_P_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result1.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result1.Name = "Label_Del_P_Result1"
        Me.Label_Del_P_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result1.TabIndex = 989
        Me.Label_Del_P_Result1.Text = "      -"
        '
        'Label118
        '
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Location = New System.Drawing.Point(76, 47)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(55, 37)
        Me.Label118.TabIndex = 1007
        Me.Label118.Text = "Ref. Value"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Location = New System.Drawing.Point(131, 58)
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
        Me.Label116.Location = New System.Drawing.Point(259, 58)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(55, 23)
        Me.Label116.TabIndex = 1006
        Me.Label116.Text = "(Min.)"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(190, 47)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(69, 37)
        Me.Label117.TabIndex = 1004
        Me.Label117.Text = "Console Value"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(152, 4)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(146, 21)
        Me.Label36.TabIndex = 1000
        Me.Label36.Text = "Maximum Variation: ±"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Del_P_Row7
        '
        Me.Panel_Del_P_Row7.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row7.Controls.Add(Me.Button_Del_P7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Min7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.TextBox_Del_P_Ref7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Max7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Con7)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label48)
        Me.Panel_Del_P_Row7.Controls.Add(Me.Label_Del_P_Result7)
        Me.Panel_Del_P_Row7.Location = New System.Drawing.Point(7, 252)
        Me.Panel_Del_P_Row7.Name = "Panel_Del_P_Row7"
        Me.Panel_Del_P_Row7.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row7.TabIndex = 999
        '
        'Button_Del_P7
        '
        Me.Button_Del_P7.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P7.Name = "Button_Del_P7"
        Me.Button_Del_P7.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P7.TabIndex = 987
        Me.Button_Del_P7.Text = "Accept"
        Me.Button_Del_P7.UseVisualStyleBackColor = True
        Me.Button_Del_P7.Visible = False
        '
        'Label_Del_P_Min7
        '
        Me.Label_Del_P_Min7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min7.Location = New System.Drawing.Point(250, 5)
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
        Me.TextBox_Del_P_Ref7.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref7.Name = "TextBox_Del_P_Ref7"
        Me.TextBox_Del_P_Ref7.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref7.TabIndex = 986
        Me.TextBox_Del_P_Ref7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max7
        '
        Me.Label_Del_P_Max7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max7.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max7.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con7.Location = New System.Drawing.Point(195, 5)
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
        Me.Label48.Location = New System.Drawing.Point(3, 5)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(55, 17)
        Me.Label48.TabIndex = 990
        Me.Label48.Text = "(-) Hi+"
        '
        'Label_Del_P_Result7
        '
        Me.Label_Del_P_Result7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result7.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result7.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result7.Name = "Label_Del_P_Result7"
        Me.Label_Del_P_Result7.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result7.TabIndex = 989
        Me.Label_Del_P_Result7.Text = "      -"
        '
        'Panel_Del_P_Row6
        '
        Me.Panel_Del_P_Row6.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row6.Controls.Add(Me.Button_Del_P6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Min6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.TextBox_Del_P_Ref6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Max6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Con6)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label55)
        Me.Panel_Del_P_Row6.Controls.Add(Me.Label_Del_P_Result6)
        Me.Panel_Del_P_Row6.Location = New System.Drawing.Point(7, 224)
        Me.Panel_Del_P_Row6.Name = "Panel_Del_P_Row6"
        Me.Panel_Del_P_Row6.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row6.TabIndex = 998
        '
        'Button_Del_P6
        '
        Me.Button_Del_P6.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P6.Name = "Button_Del_P6"
        Me.Button_Del_P6.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P6.TabIndex = 987
        Me.Button_Del_P6.Text = "Accept"
        Me.Button_Del_P6.UseVisualStyleBackColor = True
        Me.Button_Del_P6.Visible = False
        '
        'Label_Del_P_Min6
        '
        Me.Label_Del_P_Min6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min6.Location = New System.Drawing.Point(250, 5)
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
        Me.TextBox_Del_P_Ref6.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref6.Name = "TextBox_Del_P_Ref6"
        Me.TextBox_Del_P_Ref6.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref6.TabIndex = 986
        Me.TextBox_Del_P_Ref6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max6
        '
        Me.Label_Del_P_Max6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max6.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max6.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con6.Location = New System.Drawing.Point(195, 5)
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
        Me.Label55.Location = New System.Drawing.Point(3, 5)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(65, 17)
        Me.Label55.TabIndex = 990
        Me.Label55.Text = "(-) Mid+"
        '
        'Label_Del_P_Result6
        '
        Me.Label_Del_P_Result6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result6.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result6.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result6.Name = "Label_Del_P_Result6"
        Me.Label_Del_P_Result6.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result6.TabIndex = 989
        Me.Label_Del_P_Result6.Text = "      -"
        '
        'Panel_Del_P_Row5
        '
        Me.Panel_Del_P_Row5.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row5.Controls.Add(Me.Button_Del_P5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Min5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.TextBox_Del_P_Ref5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Max5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Con5)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label111)
        Me.Panel_Del_P_Row5.Controls.Add(Me.Label_Del_P_Result5)
        Me.Panel_Del_P_Row5.Location = New System.Drawing.Point(7, 196)
        Me.Panel_Del_P_Row5.Name = "Panel_Del_P_Row5"
        Me.Panel_Del_P_Row5.Size = New System.Drawing.Size(447, 29)
        Me.Panel_Del_P_Row5.TabIndex = 997
        '
        'Button_Del_P5
        '
        Me.Button_Del_P5.Location = New System.Drawing.Point(381, 2)
        Me.Button_Del_P5.Name = "Button_Del_P5"
        Me.Button_Del_P5.Size = New System.Drawing.Size(55, 23)
        Me.Button_Del_P5.TabIndex = 987
        Me.Button_Del_P5.Text = "Accept"
        Me.Button_Del_P5.UseVisualStyleBackColor = True
        Me.Button_Del_P5.Visible = False
        '
        'Label_Del_P_Min5
        '
        Me.Label_Del_P_Min5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min5.Location = New System.Drawing.Point(250, 5)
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
        Me.TextBox_Del_P_Ref5.Location = New System.Drawing.Point(72, 2)
        Me.TextBox_Del_P_Ref5.Name = "TextBox_Del_P_Ref5"
        Me.TextBox_Del_P_Ref5.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref5.TabIndex = 986
        Me.TextBox_Del_P_Ref5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max5
        '
        Me.Label_Del_P_Max5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max5.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max5.Location = New System.Drawing.Point(123, 5)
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
        Me.Label_Del_P_Con5.Location = New System.Drawing.Point(195, 5)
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
        Me.Label111.Location = New System.Drawing.Point(3, 5)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(58, 17)
        Me.Label111.TabIndex = 990
        Me.Label111.Text = "(-) Lo+"
        '
        'Label_Del_P_Result5
        '
        Me.Label_Del_P_Result5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result5.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result5.Location = New System.Drawing.Point(309, 7)
        Me.Label_Del_P_Result5.Name = "Label_Del_P_Result5"
        Me.Label_Del_P_Result5.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result5.TabIndex = 989
        Me.Label_Del_P_Result5.Text = "      -"
        '
        'Panel_Del_P_Row4
        '
        Me.Panel_Del_P_Row4.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_P_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_P_Row4.Controls.Add(Me.Button_Del_P4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Min4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.TextBox_Del_P_Ref4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Max4)
        Me.Panel_Del_P_Row4.Controls.Add(Me.Label_Del_P_Con4)
    End Sub

End Class
