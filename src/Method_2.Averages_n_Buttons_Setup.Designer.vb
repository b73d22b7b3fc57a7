Partial Class Method_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Method_2))
        '
        'Panel_Line_10
        '
        Me.Panel_Line_10.Name = "Panel_Line_10"
        Me.Panel_Line_10.Size = New System.Drawing.Size(140, 2)
        Me.Panel_Line_10.TabIndex = 838
        Me.Panel_Line_10.Visible = False
        '
        'Panel_Line_6
        '
        Me.Panel_Line_6.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_6.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_6.Location = New System.Drawing.Point(210, 46)
        Me.Panel_Line_6.Name = "Panel_Line_6"
        Me.Panel_Line_6.Size = New System.Drawing.Size(2, 26)
        Me.Panel_Line_6.TabIndex = 837
        Me.Panel_Line_6.Visible = False
        '
        'Panel_Line_5
        '
        Me.Panel_Line_5.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_5.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_5.Location = New System.Drawing.Point(188, 72)
        Me.Panel_Line_5.Name = "Panel_Line_5"
        Me.Panel_Line_5.Size = New System.Drawing.Size(24, 2)
        Me.Panel_Line_5.TabIndex = 830
        Me.Panel_Line_5.Visible = False
        '
        'Panel_Line_7
        '
        Me.Panel_Line_7.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_7.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_7.Location = New System.Drawing.Point(210, 46)
        Me.Panel_Line_7.Name = "Panel_Line_7"
        Me.Panel_Line_7.Size = New System.Drawing.Size(20, 2)
        Me.Panel_Line_7.TabIndex = 829
        Me.Panel_Line_7.Visible = False
        '
        'Panel_Line_8
        '
        Me.Panel_Line_8.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_8.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_8.Location = New System.Drawing.Point(210, 72)
        Me.Panel_Line_8.Name = "Panel_Line_8"
        Me.Panel_Line_8.Size = New System.Drawing.Size(20, 2)
        Me.Panel_Line_8.TabIndex = 828
        Me.Panel_Line_8.Visible = False
        '
        'TextBox_Stack_Temp_Avg
        '
        Me.TextBox_Stack_Temp_Avg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Stack_Temp_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Stack_Temp_Avg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_Stack_Temp_Avg.Location = New System.Drawing.Point(229, 33)
        Me.TextBox_Stack_Temp_Avg.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_Stack_Temp_Avg.Name = "TextBox_Stack_Temp_Avg"
        Me.TextBox_Stack_Temp_Avg.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_Stack_Temp_Avg.TabIndex = 827
        Me.TextBox_Stack_Temp_Avg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_SQR_Delta_P_Avg
        '
        Me.TextBox_SQR_Delta_P_Avg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_SQR_Delta_P_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_SQR_Delta_P_Avg.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_SQR_Delta_P_Avg.Location = New System.Drawing.Point(229, 59)
        Me.TextBox_SQR_Delta_P_Avg.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_SQR_Delta_P_Avg.Name = "TextBox_SQR_Delta_P_Avg"
        Me.TextBox_SQR_Delta_P_Avg.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_SQR_Delta_P_Avg.TabIndex = 0
        Me.TextBox_SQR_Delta_P_Avg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Use_This_Number
        '
        Me.Button_Use_This_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Use_This_Number.Location = New System.Drawing.Point(11, 61)
        Me.Button_Use_This_Number.Name = "Button_Use_This_Number"
        Me.Button_Use_This_Number.Size = New System.Drawing.Size(186, 24)
        Me.Button_Use_This_Number.TabIndex = 766
        Me.Button_Use_This_Number.Text = "Use THESE Numbers ->"
        Me.Button_Use_This_Number.UseVisualStyleBackColor = True
        Me.Button_Use_This_Number.Visible = False
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Blue
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(215, 2)
        Me.Label13.Margin = New System.Windows.Forms.Padding(0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(115, 26)
        Me.Label13.TabIndex = 826
        Me.Label13.Text = "square roots"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Blue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(0, 0)
        Me.Label17.Margin = New System.Windows.Forms.Padding(0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(450, 30)
        Me.Label17.TabIndex = 825
        Me.Label17.Text = "AVERAGES: for Ts and square roots  of Delta-P's"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(15, 114)
        Me.Label12.Margin = New System.Windows.Forms.Padding(0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(432, 52)
        Me.Label12.TabIndex = 789
        Me.Label12.Text = "*OPTIONAL (for manual entries): **If the number is preceeded by the letter 's' th" & _
    "en it will automatically be converted to the Square Root of, for example:  s2.50" & _
    " => 1.357"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Accept
        '
        Me.Button_Accept.Enabled = False
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(870, 543)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept.TabIndex = 826
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(650, 543)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 825
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Label_Current_Del_P
        '
        Me.Label_Current_Del_P.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label_Current_Del_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Current_Del_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Del_P.ForeColor = System.Drawing.Color.Blue
        Me.Label_Current_Del_P.Location = New System.Drawing.Point(271, 72)
        Me.Label_Current_Del_P.Name = "Label_Current_Del_P"
        Me.Label_Current_Del_P.Size = New System.Drawing.Size(55, 22)
        Me.Label_Current_Del_P.TabIndex = 764
        Me.Label_Current_Del_P.Text = "1.23"
        Me.Label_Current_Del_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(17, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(146, 30)
        Me.Label8.TabIndex = 839
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(24, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(192, 254)
        Me.Label4.TabIndex = 767
        Me.Label4.Text = resources.GetString("Label4.Text")
        '
        'Button_Pitot
        '
        Me.Button_Pitot.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button_Pitot.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Pitot.Location = New System.Drawing.Point(19, 5)
        Me.Button_Pitot.Name = "Button_Pitot"
        Me.Button_Pitot.Size = New System.Drawing.Size(141, 25)
        Me.Button_Pitot.TabIndex = 838
        Me.Button_Pitot.Text = "Pitot Leak Test"
        Me.Button_Pitot.UseVisualStyleBackColor = True
        '
        'Label_Unit_Type
        '
        Me.Label_Unit_Type.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Type.Location = New System.Drawing.Point(344, 59)
        Me.Label_Unit_Type.Name = "Label_Unit_Type"
        Me.Label_Unit_Type.Size = New System.Drawing.Size(30, 17)
        Me.Label_Unit_Type.TabIndex = 785
        Me.Label_Unit_Type.Text = "mm"
        Me.Label_Unit_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Clear_Data
        '
        Me.Button_Clear_Data.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Clear_Data.Location = New System.Drawing.Point(392, 33)
        Me.Button_Clear_Data.Name = "Button_Clear_Data"
        Me.Button_Clear_Data.Size = New System.Drawing.Size(51, 23)
        Me.Button_Clear_Data.TabIndex = 765
        Me.Button_Clear_Data.Text = "Clear"
        Me.Button_Clear_Data.UseVisualStyleBackColor = True
        Me.Button_Clear_Data.Visible = False
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(173, 372)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 23)
        Me.Label20.TabIndex = 779
        Me.Label20.Text = "2"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(349, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(246, 24)
        Me.Label1.TabIndex = 828
        Me.Label1.Text = "Method 2 - Stack Velocity"
        '
        'Label_H2O_a
        '
        Me.Label_H2O_a.BackColor = System.Drawing.Color.Transparent
        Me.Label_H2O_a.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_H2O_a.Location = New System.Drawing.Point(332, 68)
        Me.Label_H2O_a.Name = "Label_H2O_a"
        Me.Label_H2O_a.Size = New System.Drawing.Size(50, 26)
        Me.Label_H2O_a.TabIndex = 790
        Me.Label_H2O_a.Text = "- H  0"
        Me.Label_H2O_a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Measure_Del_P
        '
        Me.Panel_Measure_Del_P.BackColor = System.Drawing.Color.LightCyan
        Me.Panel_Measure_Del_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_TC_Disconnected)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Panel2)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label35)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_Items_Count)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label7)
        Me.Panel_Measure_Del_P.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_Stack_Temperature)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_Unit_Type)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_201a_Required)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label18)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_Read_ONLY)
        Me.Panel_Measure_Del_P.Controls.Add(Me.PictureBox8)
        Me.Panel_Measure_Del_P.Controls.Add(Me.PictureBox4)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_H2O_b)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_H2O_a)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Button_Clear_Data)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label20)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label9)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_Delta_P_Avg_Measuring)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label5)
        Me.Panel_Measure_Del_P.Controls.Add(Me.PictureBox1)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Button51)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label4)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label_Current_Del_P)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label3)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label2)
        Me.Panel_Measure_Del_P.Controls.Add(Me.Label36)
        Me.Panel_Measure_Del_P.Location = New System.Drawing.Point(16, 37)
        Me.Panel_Measure_Del_P.Name = "Panel_Measure_Del_P"
        Me.Panel_Measure_Del_P.Size = New System.Drawing.Size(448, 518)
        Me.Panel_Measure_Del_P.TabIndex = 827
        '
        'Label_TC_Disconnected
        '
        Me.Label_TC_Disconnected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Disconnected.ForeColor = System.Drawing.Color.Red
        Me.Label_TC_Disconnected.Location = New System.Drawing.Point(371, 75)
        Me.Label_TC_Disconnected.Name = "Label_TC_Disconnected"
        Me.Label_TC_Disconnected.Size = New System.Drawing.Size(75, 20)
        Me.Label_TC_Disconnected.TabIndex = 844
        Me.Label_TC_Disconnected.Text = "Disconnected"
        Me.Label_TC_Disconnected.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel2.Controls.Add(Me.Label_Delta_P_Avg_)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label_SQR_Avg_Del_P)
        Me.Panel2.Controls.Add(Me.Label_Avg_Stack_TC)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Location = New System.Drawing.Point(198, 417)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(243, 94)
        Me.Panel2.TabIndex = 844
        '
        'Label_Delta_P_Avg_
        '
        Me.Label_Delta_P_Avg_.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Delta_P_Avg_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Avg_.ForeColor = System.Drawing.Color.Blue
        Me.Label_Delta_P_Avg_.Location = New System.Drawing.Point(158, 63)
        Me.Label_Delta_P_Avg_.Name = "Label_Delta_P_Avg_"
        Me.Label_Delta_P_Avg_.Size = New System.Drawing.Size(78, 22)
        Me.Label_Delta_P_Avg_.TabIndex = 844
        Me.Label_Delta_P_Avg_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.LightCyan
        Me.PictureBox10.BackgroundImage = CType(resources.GetObject("PictureBox10.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox10.ErrorImage = Nothing
        Me.PictureBox10.Location = New System.Drawing.Point(87, 33)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(59, 26)
        Me.PictureBox10.TabIndex = 847
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.LightCyan
        Me.PictureBox9.BackgroundImage = CType(resources.GetObject("PictureBox9.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox9.ErrorImage = Nothing
        Me.PictureBox9.Location = New System.Drawing.Point(87, 63)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(59, 26)
        Me.PictureBox9.TabIndex = 845
        Me.PictureBox9.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(145, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 20)
        Me.Label14.TabIndex = 846
        Me.Label14.Text = ":"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Avg_Stack_TC
        '
        Me.Label_Avg_Stack_TC.BackColor = System.Drawing.Color.White
        Me.Label_Avg_Stack_TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Avg_Stack_TC.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Avg_Stack_TC.Location = New System.Drawing.Point(158, 7)
        Me.Label_Avg_Stack_TC.Name = "Label_Avg_Stack_TC"
        Me.Label_Avg_Stack_TC.Size = New System.Drawing.Size(78, 22)
        Me.Label_Avg_Stack_TC.TabIndex = 841
        Me.Label_Avg_Stack_TC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(2, 7)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(156, 17)
        Me.Label24.TabIndex = 843
        Me.Label24.Text = "Average Stack TC (Ts):"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(145, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 20)
        Me.Label6.TabIndex = 797
        Me.Label6.Text = ":"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(371, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 17)
        Me.Label35.TabIndex = 842
        Me.Label35.Text = "Stack TC"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Items_Count
        '
        Me.Label_Items_Count.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Items_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Items_Count.ForeColor = System.Drawing.Color.Black
        Me.Label_Items_Count.Location = New System.Drawing.Point(356, 388)
        Me.Label_Items_Count.Name = "Label_Items_Count"
        Me.Label_Items_Count.Size = New System.Drawing.Size(78, 22)
        Me.Label_Items_Count.TabIndex = 775
        Me.Label_Items_Count.Text = "49 of 49"
        Me.Label_Items_Count.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(211, 390)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 18)
        Me.Label7.TabIndex = 774
        Me.Label7.Text = "# Data Pts. Acquired:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoScroll = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.PaleTurquoise
        Me.TableLayoutPanel1.BackgroundImage = My.Resources.Resources.Return_Arrows
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 61.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 66.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP1, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT1, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Button49, 2, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP11, 0, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Button48, 2, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Button1, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT42, 4, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Button2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button47, 2, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT49, 4, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT41, 4, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP49, 5, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP2, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button45, 2, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP8, 5, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT48, 4, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP6, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP47, 5, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP4, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button44, 2, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP10, 5, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT40, 4, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP12, 5, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP45, 5, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP14, 5, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Button43, 2, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP16, 5, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Button42, 2, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP18, 5, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP43, 5, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP20, 5, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT39, 4, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP22, 5, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Button41, 2, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP24, 5, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP41, 5, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP26, 5, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Button40, 2, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP28, 5, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT38, 4, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP30, 5, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP39, 5, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP32, 5, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Button39, 2, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP34, 5, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP36, 5, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP38, 5, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT45, 4, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP37, 5, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Button38, 2, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP40, 5, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT30, 4, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP42, 5, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP35, 5, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP44, 5, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.Button37, 2, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP46, 5, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT44, 4, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP48, 5, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP31, 5, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Button36, 2, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT37, 4, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP33, 5, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Button35, 2, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT43, 4, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP29, 5, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Button34, 2, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT28, 4, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP27, 5, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Button33, 2, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT35, 4, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP25, 5, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Button32, 2, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT34, 4, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP23, 5, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Button31, 2, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT33, 4, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP21, 5, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Button30, 2, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT26, 4, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP19, 5, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Button29, 2, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT36, 4, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP17, 5, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Button28, 2, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT27, 4, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP15, 5, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Button27, 2, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT13, 4, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP13, 5, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Button26, 2, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT32, 4, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP11, 5, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT25, 4, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Button24, 2, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP9, 5, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT11, 4, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Button23, 2, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP7, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT31, 4, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Button22, 2, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP5, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT24, 4, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Button21, 2, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_TEMP3, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT23, 4, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Button20, 2, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT10, 4, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Button19, 2, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT22, 4, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Button18, 2, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT21, 4, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Button17, 2, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT9, 4, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Button16, 2, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT20, 4, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Button15, 2, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP2, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Button14, 2, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT17, 4, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Button13, 2, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT8, 4, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Button12, 2, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT14, 4, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Button11, 2, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button10, 2, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT7, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT12, 4, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Button9, 2, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT6, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT18, 4, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Button8, 2, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Button7, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Button3, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Button6, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Button5, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Button4, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT5, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT15, 4, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT4, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT3, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT19, 4, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT2, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT16, 4, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP8, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP7, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP9, 0, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP10, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP12, 0, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP13, 0, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP14, 0, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP15, 0, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP16, 0, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP17, 0, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP18, 0, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP19, 0, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP20, 0, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP21, 0, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP22, 0, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP23, 0, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP24, 0, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP25, 0, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP26, 0, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP27, 0, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP28, 0, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP29, 0, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP30, 0, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP31, 0, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP32, 0, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP33, 0, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP34, 0, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP35, 0, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP36, 0, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP37, 0, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP38, 0, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP49, 0, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP48, 0, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP47, 0, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP46, 0, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP45, 0, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP44, 0, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP43, 0, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP42, 0, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP41, 0, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP40, 0, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP39, 0, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT29, 4, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.Button25, 2, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.Button46, 2, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT47, 4, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_POINT46, 4, 45)
        Me.TableLayoutPanel1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(224, 98)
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
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 26.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(223, 281)
        Me.TableLayoutPanel1.TabIndex = 839
        '
        'TextBox_TEMP1
        '
        Me.TextBox_TEMP1.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_TEMP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TEMP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_TEMP1.Location = New System.Drawing.Point(157, 0)
        Me.TextBox_TEMP1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_TEMP1.Name = "TextBox_TEMP1"
        Me.TextBox_TEMP1.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_TEMP1.TabIndex = 841
        Me.TextBox_TEMP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_POINT1
        '
        Me.TextBox_POINT1.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_POINT1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT1.Location = New System.Drawing.Point(96, 0)
        Me.TextBox_POINT1.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT1.Name = "TextBox_POINT1"
        Me.TextBox_POINT1.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT1.TabIndex = 714
        Me.TextBox_POINT1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.SystemColors.Control
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button49.ForeColor = System.Drawing.Color.Blue
        Me.Button49.Location = New System.Drawing.Point(51, 1248)
        Me.Button49.Margin = New System.Windows.Forms.Padding(0)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(40, 26)
        Me.Button49.TabIndex = 718
        Me.Button49.Text = ">>"
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Label_TP11
        '
        Me.Label_TP11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP11.Location = New System.Drawing.Point(0, 260)
        Me.Label_TP11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP11.Name = "Label_TP11"
        Me.Label_TP11.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP11.TabIndex = 17
        Me.Label_TP11.Text = "11"
        Me.Label_TP11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.SystemColors.Control
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button48.ForeColor = System.Drawing.Color.Blue
        Me.Button48.Location = New System.Drawing.Point(51, 1222)
        Me.Button48.Margin = New System.Windows.Forms.Padding(0)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(40, 26)
        Me.Button48.TabIndex = 717
        Me.Button48.Text = ">>"
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Control
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Blue
        Me.Button1.Location = New System.Drawing.Point(51, 0)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 26)
        Me.Button1.TabIndex = 670
        Me.Button1.Text = ">>"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'TextBox_POINT42
        '
        Me.TextBox_POINT42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_POINT42.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_POINT42.Location = New System.Drawing.Point(96, 1066)
        Me.TextBox_POINT42.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_POINT42.Name = "TextBox_POINT42"
        Me.TextBox_POINT42.Size = New System.Drawing.Size(55, 26)
        Me.TextBox_POINT42.TabIndex = 726
        Me.TextBox_POINT42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.Control
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Blue
        Me.Button2.Location = New System.Drawing.Point(51, 26)
        Me.Button2.Margin = New System.Windows.Forms.Padding(0)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 26)
        Me.Button2.TabIndex = 671
        Me.Button2.Text = ">>"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.SystemColors.Control
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button47.ForeColor = System.Drawing.Color.Blue
        Me.Button47.Location = New System.Drawing.Point(51, 1196)
        Me.Button47.Margin = New System.Windows.Forms.Padding(0)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(40, 26)
        Me.Button47.TabIndex = 716
        Me.Button47.Text = ">>"
        Me.Button47.UseVisualStyleBackColor = False
        '
        'TextBox_POINT49
        '
        Me.TextBox_POINT49.BackColor = System.Drawing.Color.Honeydew
    End Sub

End Class
