Partial Class Cal_Del_H_abs_n_Gamma
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBox_Notes = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox_DGM_Temp_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Temp_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Temp_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Temp_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Temp_1 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label_Complete_5 = New System.Windows.Forms.Label()
        Me.Label_Complete_4 = New System.Windows.Forms.Label()
        Me.Label_Complete_3 = New System.Windows.Forms.Label()
        Me.Label_Complete_2 = New System.Windows.Forms.Label()
        Me.Label_Complete_1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button_Start_5 = New System.Windows.Forms.Button()
        Me.Button_Start_4 = New System.Windows.Forms.Button()
        Me.Button_Start_3 = New System.Windows.Forms.Button()
        Me.Button_Start_2 = New System.Windows.Forms.Button()
        Me.Button_Start_1 = New System.Windows.Forms.Button()
        Me.TextBox_Vol_2_Test = New System.Windows.Forms.TextBox()
        Me.Label_Date_Time = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox_Avg_Del_H_Metric = New System.Windows.Forms.TextBox()
        Me.TextBox_Avg_Del_H_English = New System.Windows.Forms.TextBox()
        Me.TextBox_Avg_DGM_Gamma = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_Metric_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_English_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Gamma_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Vol_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_Metric_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_English_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Gamma_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Vol_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_Metric_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_English_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Gamma_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Vol_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_Metric_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_English_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Gamma_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Vol_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Flow_Rate_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Flow_Rate_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Flow_Rate_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Flow_Rate_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_Metric_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_English_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Gamma_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Vol_1 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Panel_RD = New System.Windows.Forms.Panel()
        Me.TextBox_RD_Gamma = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TextBox_RD_Serial = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TextBox_RD_Vol_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_End_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Temp_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Start_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Vol_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_End_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Temp_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Start_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Vol_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_End_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Temp_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Start_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Vol_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_End_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Temp_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Start_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Vol_1 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox_RD_End_1 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TextBox_RD_Temp_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_RD_Start_1 = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox_Flow_Rate_1 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Button_Redo = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Timer_Main = New System.Windows.Forms.Timer(Me.components)
        Me.TextBox_By = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel_RD.SuspendLayout()
        Me.SuspendLayout()
        'TextBox_Notes
        Me.TextBox_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Notes.Location = New System.Drawing.Point(72, 396)
        Me.TextBox_Notes.Multiline = True
        Me.TextBox_Notes.Name = "TextBox_Notes"
        Me.TextBox_Notes.Size = New System.Drawing.Size(555, 87)
        Me.TextBox_Notes.TabIndex = 278
        'Label63
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Black
        Me.Label63.Location = New System.Drawing.Point(19, 396)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(55, 17)
        Me.Label63.TabIndex = 277
        Me.Label63.Text = "Notes:"
        'Label62
        Me.Label62.AutoSize = True
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label62.Location = New System.Drawing.Point(640, 160)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(43, 17)
        Me.Label62.TabIndex = 276
        Me.Label62.Text = "DGM"
        'TextBox_DGM_Temp_5
        Me.TextBox_DGM_Temp_5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Temp_5.Enabled = False
        Me.TextBox_DGM_Temp_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Temp_5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Temp_5.Location = New System.Drawing.Point(641, 345)
        Me.TextBox_DGM_Temp_5.Name = "TextBox_DGM_Temp_5"
        Me.TextBox_DGM_Temp_5.Size = New System.Drawing.Size(42, 26)
        Me.TextBox_DGM_Temp_5.TabIndex = 275
        Me.TextBox_DGM_Temp_5.Text = "99.9"
        Me.TextBox_DGM_Temp_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Temp_4
        Me.TextBox_DGM_Temp_4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Temp_4.Enabled = False
        Me.TextBox_DGM_Temp_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Temp_4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Temp_4.Location = New System.Drawing.Point(641, 312)
        Me.TextBox_DGM_Temp_4.Name = "TextBox_DGM_Temp_4"
        Me.TextBox_DGM_Temp_4.Size = New System.Drawing.Size(42, 26)
        Me.TextBox_DGM_Temp_4.TabIndex = 274
        Me.TextBox_DGM_Temp_4.Text = "99.9"
        Me.TextBox_DGM_Temp_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Temp_3
        Me.TextBox_DGM_Temp_3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Temp_3.Enabled = False
        Me.TextBox_DGM_Temp_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Temp_3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Temp_3.Location = New System.Drawing.Point(641, 279)
        Me.TextBox_DGM_Temp_3.Name = "TextBox_DGM_Temp_3"
        Me.TextBox_DGM_Temp_3.Size = New System.Drawing.Size(42, 26)
        Me.TextBox_DGM_Temp_3.TabIndex = 273
        Me.TextBox_DGM_Temp_3.Text = "99.9"
        Me.TextBox_DGM_Temp_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Temp_2
        Me.TextBox_DGM_Temp_2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Temp_2.Enabled = False
        Me.TextBox_DGM_Temp_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Temp_2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Temp_2.Location = New System.Drawing.Point(641, 247)
        Me.TextBox_DGM_Temp_2.Name = "TextBox_DGM_Temp_2"
        Me.TextBox_DGM_Temp_2.Size = New System.Drawing.Size(42, 26)
        Me.TextBox_DGM_Temp_2.TabIndex = 272
        Me.TextBox_DGM_Temp_2.Text = "99.9"
        Me.TextBox_DGM_Temp_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Temp_1
        Me.TextBox_DGM_Temp_1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Temp_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Temp_1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Temp_1.Location = New System.Drawing.Point(641, 214)
        Me.TextBox_DGM_Temp_1.Name = "TextBox_DGM_Temp_1"
        Me.TextBox_DGM_Temp_1.Size = New System.Drawing.Size(42, 26)
        Me.TextBox_DGM_Temp_1.TabIndex = 271
        Me.TextBox_DGM_Temp_1.Text = "99.9"
        Me.TextBox_DGM_Temp_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label26
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label26.Location = New System.Drawing.Point(653, 194)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(22, 15)
        Me.Label26.TabIndex = 270
        Me.Label26.Text = "(F)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label27
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label27.Location = New System.Drawing.Point(638, 177)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 17)
        Me.Label27.TabIndex = 269
        Me.Label27.Text = "Temp."
        'Label_Complete_5
        Me.Label_Complete_5.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_5.ForeColor = System.Drawing.Color.Black
        Me.Label_Complete_5.Location = New System.Drawing.Point(19, 351)
        Me.Label_Complete_5.Name = "Label_Complete_5"
        Me.Label_Complete_5.Size = New System.Drawing.Size(54, 17)
        Me.Label_Complete_5.TabIndex = 268
        Me.Label_Complete_5.Text = "100%"
        Me.Label_Complete_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Complete_4
        Me.Label_Complete_4.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_4.ForeColor = System.Drawing.Color.Black
        Me.Label_Complete_4.Location = New System.Drawing.Point(19, 318)
        Me.Label_Complete_4.Name = "Label_Complete_4"
        Me.Label_Complete_4.Size = New System.Drawing.Size(54, 17)
        Me.Label_Complete_4.TabIndex = 267
        Me.Label_Complete_4.Text = "100%"
        Me.Label_Complete_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Complete_3
        Me.Label_Complete_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_3.ForeColor = System.Drawing.Color.Black
        Me.Label_Complete_3.Location = New System.Drawing.Point(19, 285)
        Me.Label_Complete_3.Name = "Label_Complete_3"
        Me.Label_Complete_3.Size = New System.Drawing.Size(54, 17)
        Me.Label_Complete_3.TabIndex = 266
        Me.Label_Complete_3.Text = "100%"
        Me.Label_Complete_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Complete_2
        Me.Label_Complete_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_2.ForeColor = System.Drawing.Color.Black
        Me.Label_Complete_2.Location = New System.Drawing.Point(19, 251)
        Me.Label_Complete_2.Name = "Label_Complete_2"
        Me.Label_Complete_2.Size = New System.Drawing.Size(54, 17)
        Me.Label_Complete_2.TabIndex = 265
        Me.Label_Complete_2.Text = "100%"
        Me.Label_Complete_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label_Complete_1
        Me.Label_Complete_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Complete_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete_1.ForeColor = System.Drawing.Color.Black
        Me.Label_Complete_1.Location = New System.Drawing.Point(19, 220)
        Me.Label_Complete_1.Name = "Label_Complete_1"
        Me.Label_Complete_1.Size = New System.Drawing.Size(54, 17)
        Me.Label_Complete_1.TabIndex = 264
        Me.Label_Complete_1.Text = "100%"
        Me.Label_Complete_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Button1
        Me.Button1.AutoSize = True
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(640, 455)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(132, 27)
        Me.Button1.TabIndex = 263
        Me.Button1.Text = "Update Console"
        Me.Button1.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.AutoSize = True
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(910, 455)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(73, 27)
        Me.Button2.TabIndex = 262
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        'Button3
        Me.Button3.AutoSize = True
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(792, 455)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(101, 27)
        Me.Button3.TabIndex = 261
        Me.Button3.Text = "Save to File"
        Me.Button3.UseVisualStyleBackColor = True
        'Button_Start_5
        Me.Button_Start_5.Enabled = False
        Me.Button_Start_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start_5.Location = New System.Drawing.Point(469, 346)
        Me.Button_Start_5.Name = "Button_Start_5"
        Me.Button_Start_5.Size = New System.Drawing.Size(77, 27)
        Me.Button_Start_5.TabIndex = 260
        Me.Button_Start_5.Text = "Accept"
        Me.Button_Start_5.UseVisualStyleBackColor = True
        'Button_Start_4
        Me.Button_Start_4.Enabled = False
        Me.Button_Start_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start_4.Location = New System.Drawing.Point(469, 313)
        Me.Button_Start_4.Name = "Button_Start_4"
        Me.Button_Start_4.Size = New System.Drawing.Size(77, 27)
        Me.Button_Start_4.TabIndex = 259
        Me.Button_Start_4.Text = "Accept"
        Me.Button_Start_4.UseVisualStyleBackColor = True
        'Button_Start_3
        Me.Button_Start_3.Enabled = False
        Me.Button_Start_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start_3.Location = New System.Drawing.Point(469, 280)
        Me.Button_Start_3.Name = "Button_Start_3"
        Me.Button_Start_3.Size = New System.Drawing.Size(77, 27)
        Me.Button_Start_3.TabIndex = 258
        Me.Button_Start_3.Text = "Accept"
        Me.Button_Start_3.UseVisualStyleBackColor = True
        'Button_Start_2
        Me.Button_Start_2.Enabled = False
        Me.Button_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start_2.Location = New System.Drawing.Point(469, 248)
        Me.Button_Start_2.Name = "Button_Start_2"
        Me.Button_Start_2.Size = New System.Drawing.Size(77, 27)
        Me.Button_Start_2.TabIndex = 257
        Me.Button_Start_2.Text = "Accept"
        Me.Button_Start_2.UseVisualStyleBackColor = True
        'Button_Start_1
        Me.Button_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start_1.Location = New System.Drawing.Point(469, 215)
        Me.Button_Start_1.Name = "Button_Start_1"
        Me.Button_Start_1.Size = New System.Drawing.Size(77, 27)
        Me.Button_Start_1.TabIndex = 256
        Me.Button_Start_1.Text = "Calculate"
        Me.Button_Start_1.UseVisualStyleBackColor = True
        'TextBox_Vol_2_Test
        Me.TextBox_Vol_2_Test.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Vol_2_Test.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Vol_2_Test.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_Vol_2_Test.Location = New System.Drawing.Point(72, 134)
        Me.TextBox_Vol_2_Test.Name = "TextBox_Vol_2_Test"
        Me.TextBox_Vol_2_Test.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_Vol_2_Test.TabIndex = 255
        Me.TextBox_Vol_2_Test.Text = "10"
        Me.TextBox_Vol_2_Test.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label_Date_Time
        Me.Label_Date_Time.AutoSize = True
        Me.Label_Date_Time.BackColor = System.Drawing.Color.Transparent
        Me.Label_Date_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Date_Time.ForeColor = System.Drawing.Color.Black
        Me.Label_Date_Time.Location = New System.Drawing.Point(502, 46)
        Me.Label_Date_Time.Name = "Label_Date_Time"
        Me.Label_Date_Time.Size = New System.Drawing.Size(186, 20)
        Me.Label_Date_Time.TabIndex = 254
        Me.Label_Date_Time.Text = "11/11/2011  12:34:23 PM"
        Me.Label_Date_Time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label34
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(37, 49)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(101, 17)
        Me.Label34.TabIndex = 252
        Me.Label34.Text = "Calibrate By:"
        'Label35
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(284, 4)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(404, 24)
        Me.Label35.TabIndex = 251
        Me.Label35.Text = "Calibration for DGM Gamma and Delta-H@"
        'Label36
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(639, 379)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(340, 1)
        Me.Label36.TabIndex = 250
        Me.Label36.Text = "line"
        'Label38
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(637, 404)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(108, 17)
        Me.Label38.TabIndex = 249
        Me.Label38.Text = "Averages >>>"
        'TextBox_Avg_Del_H_Metric
        Me.TextBox_Avg_Del_H_Metric.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Avg_Del_H_Metric.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Avg_Del_H_Metric.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Avg_Del_H_Metric.Location = New System.Drawing.Point(918, 398)
        Me.TextBox_Avg_Del_H_Metric.Name = "TextBox_Avg_Del_H_Metric"
        Me.TextBox_Avg_Del_H_Metric.Size = New System.Drawing.Size(65, 26)
        Me.TextBox_Avg_Del_H_Metric.TabIndex = 248
        Me.TextBox_Avg_Del_H_Metric.Text = "1234"
        Me.TextBox_Avg_Del_H_Metric.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Avg_Del_H_English
        Me.TextBox_Avg_Del_H_English.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Avg_Del_H_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Avg_Del_H_English.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Avg_Del_H_English.Location = New System.Drawing.Point(842, 398)
        Me.TextBox_Avg_Del_H_English.Name = "TextBox_Avg_Del_H_English"
        Me.TextBox_Avg_Del_H_English.Size = New System.Drawing.Size(65, 26)
        Me.TextBox_Avg_Del_H_English.TabIndex = 247
        Me.TextBox_Avg_Del_H_English.Text = "1234"
        Me.TextBox_Avg_Del_H_English.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Avg_DGM_Gamma
        Me.TextBox_Avg_DGM_Gamma.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Avg_DGM_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Avg_DGM_Gamma.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Avg_DGM_Gamma.Location = New System.Drawing.Point(749, 398)
        Me.TextBox_Avg_DGM_Gamma.Name = "TextBox_Avg_DGM_Gamma"
        Me.TextBox_Avg_DGM_Gamma.Size = New System.Drawing.Size(81, 26)
        Me.TextBox_Avg_DGM_Gamma.TabIndex = 246
        Me.TextBox_Avg_DGM_Gamma.Text = "1234"
        Me.TextBox_Avg_DGM_Gamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_Metric_5
        Me.TextBox_Del_H_Metric_5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_Metric_5.Enabled = False
        Me.TextBox_Del_H_Metric_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Metric_5.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_Metric_5.Location = New System.Drawing.Point(918, 346)
        Me.TextBox_Del_H_Metric_5.Name = "TextBox_Del_H_Metric_5"
        Me.TextBox_Del_H_Metric_5.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_Metric_5.TabIndex = 245
        Me.TextBox_Del_H_Metric_5.Text = "1234"
        Me.TextBox_Del_H_Metric_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_English_5
        Me.TextBox_Del_H_English_5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_English_5.Enabled = False
        Me.TextBox_Del_H_English_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_English_5.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_English_5.Location = New System.Drawing.Point(843, 346)
        Me.TextBox_Del_H_English_5.Name = "TextBox_Del_H_English_5"
        Me.TextBox_Del_H_English_5.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_English_5.TabIndex = 244
        Me.TextBox_Del_H_English_5.Text = "1234"
        Me.TextBox_Del_H_English_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Gamma_5
        Me.TextBox_DGM_Gamma_5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Gamma_5.Enabled = False
        Me.TextBox_DGM_Gamma_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Gamma_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_DGM_Gamma_5.Location = New System.Drawing.Point(757, 346)
        Me.TextBox_DGM_Gamma_5.Name = "TextBox_DGM_Gamma_5"
        Me.TextBox_DGM_Gamma_5.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Gamma_5.TabIndex = 243
        Me.TextBox_DGM_Gamma_5.Text = "1234"
        Me.TextBox_DGM_Gamma_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Vol_5
        Me.TextBox_DGM_Vol_5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Vol_5.Enabled = False
        Me.TextBox_DGM_Vol_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Vol_5.Location = New System.Drawing.Point(554, 346)
        Me.TextBox_DGM_Vol_5.Name = "TextBox_DGM_Vol_5"
        Me.TextBox_DGM_Vol_5.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Vol_5.TabIndex = 242
        Me.TextBox_DGM_Vol_5.Text = "1234"
        Me.TextBox_DGM_Vol_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_Metric_4
        Me.TextBox_Del_H_Metric_4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_Metric_4.Enabled = False
        Me.TextBox_Del_H_Metric_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Metric_4.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_Metric_4.Location = New System.Drawing.Point(918, 313)
        Me.TextBox_Del_H_Metric_4.Name = "TextBox_Del_H_Metric_4"
        Me.TextBox_Del_H_Metric_4.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_Metric_4.TabIndex = 241
        Me.TextBox_Del_H_Metric_4.Text = "1234"
        Me.TextBox_Del_H_Metric_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_English_4
        Me.TextBox_Del_H_English_4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_English_4.Enabled = False
        Me.TextBox_Del_H_English_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_English_4.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_English_4.Location = New System.Drawing.Point(843, 313)
        Me.TextBox_Del_H_English_4.Name = "TextBox_Del_H_English_4"
        Me.TextBox_Del_H_English_4.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_English_4.TabIndex = 240
        Me.TextBox_Del_H_English_4.Text = "1234"
        Me.TextBox_Del_H_English_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Gamma_4
        Me.TextBox_DGM_Gamma_4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Gamma_4.Enabled = False
        Me.TextBox_DGM_Gamma_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Gamma_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_DGM_Gamma_4.Location = New System.Drawing.Point(757, 313)
        Me.TextBox_DGM_Gamma_4.Name = "TextBox_DGM_Gamma_4"
        Me.TextBox_DGM_Gamma_4.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Gamma_4.TabIndex = 239
        Me.TextBox_DGM_Gamma_4.Text = "1234"
        Me.TextBox_DGM_Gamma_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Vol_4
        Me.TextBox_DGM_Vol_4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Vol_4.Enabled = False
        Me.TextBox_DGM_Vol_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Vol_4.Location = New System.Drawing.Point(554, 313)
        Me.TextBox_DGM_Vol_4.Name = "TextBox_DGM_Vol_4"
        Me.TextBox_DGM_Vol_4.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Vol_4.TabIndex = 238
        Me.TextBox_DGM_Vol_4.Text = "1234"
        Me.TextBox_DGM_Vol_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_Metric_3
        Me.TextBox_Del_H_Metric_3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_Metric_3.Enabled = False
        Me.TextBox_Del_H_Metric_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Metric_3.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_Metric_3.Location = New System.Drawing.Point(918, 280)
        Me.TextBox_Del_H_Metric_3.Name = "TextBox_Del_H_Metric_3"
        Me.TextBox_Del_H_Metric_3.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_Metric_3.TabIndex = 237
        Me.TextBox_Del_H_Metric_3.Text = "1234"
        Me.TextBox_Del_H_Metric_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_English_3
        Me.TextBox_Del_H_English_3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_English_3.Enabled = False
        Me.TextBox_Del_H_English_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_English_3.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_English_3.Location = New System.Drawing.Point(843, 280)
        Me.TextBox_Del_H_English_3.Name = "TextBox_Del_H_English_3"
        Me.TextBox_Del_H_English_3.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_English_3.TabIndex = 236
        Me.TextBox_Del_H_English_3.Text = "1234"
        Me.TextBox_Del_H_English_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Gamma_3
        Me.TextBox_DGM_Gamma_3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Gamma_3.Enabled = False
        Me.TextBox_DGM_Gamma_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Gamma_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_DGM_Gamma_3.Location = New System.Drawing.Point(757, 280)
        Me.TextBox_DGM_Gamma_3.Name = "TextBox_DGM_Gamma_3"
        Me.TextBox_DGM_Gamma_3.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Gamma_3.TabIndex = 235
        Me.TextBox_DGM_Gamma_3.Text = "1234"
        Me.TextBox_DGM_Gamma_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Vol_3
        Me.TextBox_DGM_Vol_3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Vol_3.Enabled = False
        Me.TextBox_DGM_Vol_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Vol_3.Location = New System.Drawing.Point(554, 280)
        Me.TextBox_DGM_Vol_3.Name = "TextBox_DGM_Vol_3"
        Me.TextBox_DGM_Vol_3.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Vol_3.TabIndex = 234
        Me.TextBox_DGM_Vol_3.Text = "1234"
        Me.TextBox_DGM_Vol_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_Metric_2
        Me.TextBox_Del_H_Metric_2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_Metric_2.Enabled = False
        Me.TextBox_Del_H_Metric_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Metric_2.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_Metric_2.Location = New System.Drawing.Point(918, 248)
        Me.TextBox_Del_H_Metric_2.Name = "TextBox_Del_H_Metric_2"
        Me.TextBox_Del_H_Metric_2.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_Metric_2.TabIndex = 233
        Me.TextBox_Del_H_Metric_2.Text = "1234"
        Me.TextBox_Del_H_Metric_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_English_2
        Me.TextBox_Del_H_English_2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_English_2.Enabled = False
        Me.TextBox_Del_H_English_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_English_2.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_English_2.Location = New System.Drawing.Point(843, 248)
        Me.TextBox_Del_H_English_2.Name = "TextBox_Del_H_English_2"
        Me.TextBox_Del_H_English_2.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_English_2.TabIndex = 232
        Me.TextBox_Del_H_English_2.Text = "1234"
        Me.TextBox_Del_H_English_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Gamma_2
        Me.TextBox_DGM_Gamma_2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Gamma_2.Enabled = False
        Me.TextBox_DGM_Gamma_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Gamma_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_DGM_Gamma_2.Location = New System.Drawing.Point(757, 248)
        Me.TextBox_DGM_Gamma_2.Name = "TextBox_DGM_Gamma_2"
        Me.TextBox_DGM_Gamma_2.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Gamma_2.TabIndex = 231
        Me.TextBox_DGM_Gamma_2.Text = "1234"
        Me.TextBox_DGM_Gamma_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Vol_2
        Me.TextBox_DGM_Vol_2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Vol_2.Enabled = False
        Me.TextBox_DGM_Vol_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Vol_2.Location = New System.Drawing.Point(554, 248)
        Me.TextBox_DGM_Vol_2.Name = "TextBox_DGM_Vol_2"
        Me.TextBox_DGM_Vol_2.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Vol_2.TabIndex = 230
        Me.TextBox_DGM_Vol_2.Text = "1234"
        Me.TextBox_DGM_Vol_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Flow_Rate_5
        Me.TextBox_Flow_Rate_5.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Flow_Rate_5.Enabled = False
        Me.TextBox_Flow_Rate_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Rate_5.Location = New System.Drawing.Point(73, 347)
        Me.TextBox_Flow_Rate_5.Name = "TextBox_Flow_Rate_5"
        Me.TextBox_Flow_Rate_5.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_Flow_Rate_5.TabIndex = 229
        Me.TextBox_Flow_Rate_5.Text = ".75"
        Me.TextBox_Flow_Rate_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Flow_Rate_4
        Me.TextBox_Flow_Rate_4.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Flow_Rate_4.Enabled = False
        Me.TextBox_Flow_Rate_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Rate_4.Location = New System.Drawing.Point(73, 314)
        Me.TextBox_Flow_Rate_4.Name = "TextBox_Flow_Rate_4"
        Me.TextBox_Flow_Rate_4.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_Flow_Rate_4.TabIndex = 228
        Me.TextBox_Flow_Rate_4.Text = ".75"
        Me.TextBox_Flow_Rate_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Flow_Rate_3
        Me.TextBox_Flow_Rate_3.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Flow_Rate_3.Enabled = False
        Me.TextBox_Flow_Rate_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Rate_3.Location = New System.Drawing.Point(73, 281)
        Me.TextBox_Flow_Rate_3.Name = "TextBox_Flow_Rate_3"
        Me.TextBox_Flow_Rate_3.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_Flow_Rate_3.TabIndex = 227
        Me.TextBox_Flow_Rate_3.Text = ".75"
        Me.TextBox_Flow_Rate_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Flow_Rate_2
        Me.TextBox_Flow_Rate_2.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Flow_Rate_2.Enabled = False
        Me.TextBox_Flow_Rate_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Rate_2.Location = New System.Drawing.Point(73, 249)
        Me.TextBox_Flow_Rate_2.Name = "TextBox_Flow_Rate_2"
        Me.TextBox_Flow_Rate_2.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_Flow_Rate_2.TabIndex = 226
        Me.TextBox_Flow_Rate_2.Text = ".75"
        Me.TextBox_Flow_Rate_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_Metric_1
        Me.TextBox_Del_H_Metric_1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_Metric_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Metric_1.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_Metric_1.Location = New System.Drawing.Point(918, 215)
        Me.TextBox_Del_H_Metric_1.Name = "TextBox_Del_H_Metric_1"
        Me.TextBox_Del_H_Metric_1.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_Metric_1.TabIndex = 225
        Me.TextBox_Del_H_Metric_1.Text = "1234"
        Me.TextBox_Del_H_Metric_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_Del_H_English_1
        Me.TextBox_Del_H_English_1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_Del_H_English_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_English_1.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Del_H_English_1.Location = New System.Drawing.Point(843, 215)
        Me.TextBox_Del_H_English_1.Name = "TextBox_Del_H_English_1"
        Me.TextBox_Del_H_English_1.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Del_H_English_1.TabIndex = 224
        Me.TextBox_Del_H_English_1.Text = "12.1234"
        Me.TextBox_Del_H_English_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Gamma_1
        Me.TextBox_DGM_Gamma_1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Gamma_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Gamma_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_DGM_Gamma_1.Location = New System.Drawing.Point(757, 215)
        Me.TextBox_DGM_Gamma_1.Name = "TextBox_DGM_Gamma_1"
        Me.TextBox_DGM_Gamma_1.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Gamma_1.TabIndex = 223
        Me.TextBox_DGM_Gamma_1.Text = "1234"
        Me.TextBox_DGM_Gamma_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_DGM_Vol_1
        Me.TextBox_DGM_Vol_1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_DGM_Vol_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Vol_1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_DGM_Vol_1.Location = New System.Drawing.Point(554, 215)
        Me.TextBox_DGM_Vol_1.Name = "TextBox_DGM_Vol_1"
        Me.TextBox_DGM_Vol_1.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Vol_1.TabIndex = 222
        Me.TextBox_DGM_Vol_1.Text = "10.12345"
        Me.TextBox_DGM_Vol_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label39
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label39.Location = New System.Drawing.Point(935, 195)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(37, 15)
        Me.Label39.TabIndex = 221
        Me.Label39.Text = "(mm)"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label40
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.Color.Transparent
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label40.Location = New System.Drawing.Point(863, 195)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(25, 15)
        Me.Label40.TabIndex = 220
        Me.Label40.Text = "(in)"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label42
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label42.Location = New System.Drawing.Point(873, 177)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(81, 17)
        Me.Label42.TabIndex = 219
        Me.Label42.Text = "Delta_H@"
        'Label43
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label43.Location = New System.Drawing.Point(769, 193)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(61, 16)
        Me.Label43.TabIndex = 218
        Me.Label43.Text = "Gamma"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label44
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label44.Location = New System.Drawing.Point(778, 178)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(43, 17)
        Me.Label44.TabIndex = 217
        Me.Label44.Text = "DGM"
        'Label45
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label45.Location = New System.Drawing.Point(577, 195)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(30, 15)
        Me.Label45.TabIndex = 216
        Me.Label45.Text = "(CF)"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Panel_RD
        Me.Panel_RD.BackColor = System.Drawing.Color.LightCyan
        Me.Panel_RD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Gamma)
        Me.Panel_RD.Controls.Add(Me.Label46)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Serial)
        Me.Panel_RD.Controls.Add(Me.Label47)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Vol_5)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_End_5)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Temp_5)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Start_5)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Vol_4)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_End_4)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Temp_4)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Start_4)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Vol_3)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_End_3)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Temp_3)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Start_3)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Vol_2)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_End_2)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Temp_2)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Start_2)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Vol_1)
        Me.Panel_RD.Controls.Add(Me.Label48)
        Me.Panel_RD.Controls.Add(Me.Label49)
        Me.Panel_RD.Controls.Add(Me.Label50)
        Me.Panel_RD.Controls.Add(Me.Label51)
        Me.Panel_RD.Controls.Add(Me.Label52)
        Me.Panel_RD.Controls.Add(Me.Label53)
        Me.Panel_RD.Controls.Add(Me.Label54)
        Me.Panel_RD.Controls.Add(Me.Label55)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_End_1)
        Me.Panel_RD.Controls.Add(Me.Label56)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Temp_1)
        Me.Panel_RD.Controls.Add(Me.TextBox_RD_Start_1)
        Me.Panel_RD.Location = New System.Drawing.Point(138, 84)
        Me.Panel_RD.Name = "Panel_RD"
        Me.Panel_RD.Size = New System.Drawing.Size(323, 298)
        Me.Panel_RD.TabIndex = 215
        'TextBox_RD_Gamma
        Me.TextBox_RD_Gamma.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Gamma.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Gamma.Location = New System.Drawing.Point(150, 51)
        Me.TextBox_RD_Gamma.Name = "TextBox_RD_Gamma"
        Me.TextBox_RD_Gamma.Size = New System.Drawing.Size(91, 26)
        Me.TextBox_RD_Gamma.TabIndex = 183
        Me.TextBox_RD_Gamma.Text = "1234"
        'Label46
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label46.Location = New System.Drawing.Point(150, 32)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(56, 16)
        Me.Label46.TabIndex = 168
        Me.Label46.Text = "Gamma"
        'TextBox_RD_Serial
        Me.TextBox_RD_Serial.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Serial.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Serial.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Serial.Location = New System.Drawing.Point(25, 51)
        Me.TextBox_RD_Serial.Name = "TextBox_RD_Serial"
        Me.TextBox_RD_Serial.Size = New System.Drawing.Size(109, 26)
        Me.TextBox_RD_Serial.TabIndex = 182
        Me.TextBox_RD_Serial.Text = "1234"
        Me.TextBox_RD_Serial.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label47
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label47.Location = New System.Drawing.Point(40, 32)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(94, 16)
        Me.Label47.TabIndex = 167
        Me.Label47.Text = "Serial Number"
        'TextBox_RD_Vol_5
        Me.TextBox_RD_Vol_5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_RD_Vol_5.Enabled = False
        Me.TextBox_RD_Vol_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Vol_5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Vol_5.Location = New System.Drawing.Point(240, 263)
        Me.TextBox_RD_Vol_5.Name = "TextBox_RD_Vol_5"
        Me.TextBox_RD_Vol_5.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Vol_5.TabIndex = 166
        Me.TextBox_RD_Vol_5.Text = "1234"
        Me.TextBox_RD_Vol_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_Vol_5.Visible = False
        'TextBox_RD_End_5
        Me.TextBox_RD_End_5.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_End_5.Enabled = False
        Me.TextBox_RD_End_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_End_5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_End_5.Location = New System.Drawing.Point(150, 263)
        Me.TextBox_RD_End_5.Name = "TextBox_RD_End_5"
        Me.TextBox_RD_End_5.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_End_5.TabIndex = 165
        Me.TextBox_RD_End_5.Text = "1234"
        Me.TextBox_RD_End_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_End_5.Visible = False
        'TextBox_RD_Temp_5
        Me.TextBox_RD_Temp_5.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Temp_5.Enabled = False
        Me.TextBox_RD_Temp_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Temp_5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Temp_5.Location = New System.Drawing.Point(7, 263)
        Me.TextBox_RD_Temp_5.Name = "TextBox_RD_Temp_5"
        Me.TextBox_RD_Temp_5.Size = New System.Drawing.Size(37, 26)
        Me.TextBox_RD_Temp_5.TabIndex = 164
        Me.TextBox_RD_Temp_5.Text = "123"
        Me.TextBox_RD_Temp_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Start_5
        Me.TextBox_RD_Start_5.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Start_5.Enabled = False
        Me.TextBox_RD_Start_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Start_5.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Start_5.Location = New System.Drawing.Point(61, 263)
        Me.TextBox_RD_Start_5.Name = "TextBox_RD_Start_5"
        Me.TextBox_RD_Start_5.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Start_5.TabIndex = 163
        Me.TextBox_RD_Start_5.Text = "1234"
        Me.TextBox_RD_Start_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Vol_4
        Me.TextBox_RD_Vol_4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_RD_Vol_4.Enabled = False
        Me.TextBox_RD_Vol_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Vol_4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Vol_4.Location = New System.Drawing.Point(240, 230)
        Me.TextBox_RD_Vol_4.Name = "TextBox_RD_Vol_4"
        Me.TextBox_RD_Vol_4.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Vol_4.TabIndex = 162
        Me.TextBox_RD_Vol_4.Text = "1234"
        Me.TextBox_RD_Vol_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_Vol_4.Visible = False
        'TextBox_RD_End_4
        Me.TextBox_RD_End_4.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_End_4.Enabled = False
        Me.TextBox_RD_End_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_End_4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_End_4.Location = New System.Drawing.Point(150, 230)
        Me.TextBox_RD_End_4.Name = "TextBox_RD_End_4"
        Me.TextBox_RD_End_4.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_End_4.TabIndex = 161
        Me.TextBox_RD_End_4.Text = "1234"
        Me.TextBox_RD_End_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_End_4.Visible = False
        'TextBox_RD_Temp_4
        Me.TextBox_RD_Temp_4.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Temp_4.Enabled = False
        Me.TextBox_RD_Temp_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Temp_4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Temp_4.Location = New System.Drawing.Point(7, 230)
        Me.TextBox_RD_Temp_4.Name = "TextBox_RD_Temp_4"
        Me.TextBox_RD_Temp_4.Size = New System.Drawing.Size(37, 26)
        Me.TextBox_RD_Temp_4.TabIndex = 160
        Me.TextBox_RD_Temp_4.Text = "123"
        Me.TextBox_RD_Temp_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Start_4
        Me.TextBox_RD_Start_4.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Start_4.Enabled = False
        Me.TextBox_RD_Start_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Start_4.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Start_4.Location = New System.Drawing.Point(61, 230)
        Me.TextBox_RD_Start_4.Name = "TextBox_RD_Start_4"
        Me.TextBox_RD_Start_4.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Start_4.TabIndex = 159
        Me.TextBox_RD_Start_4.Text = "1234"
        Me.TextBox_RD_Start_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Vol_3
        Me.TextBox_RD_Vol_3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_RD_Vol_3.Enabled = False
        Me.TextBox_RD_Vol_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Vol_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Vol_3.Location = New System.Drawing.Point(240, 197)
        Me.TextBox_RD_Vol_3.Name = "TextBox_RD_Vol_3"
        Me.TextBox_RD_Vol_3.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Vol_3.TabIndex = 158
        Me.TextBox_RD_Vol_3.Text = "1234"
        Me.TextBox_RD_Vol_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_Vol_3.Visible = False
        'TextBox_RD_End_3
        Me.TextBox_RD_End_3.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_End_3.Enabled = False
        Me.TextBox_RD_End_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_End_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_End_3.Location = New System.Drawing.Point(151, 197)
        Me.TextBox_RD_End_3.Name = "TextBox_RD_End_3"
        Me.TextBox_RD_End_3.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_End_3.TabIndex = 157
        Me.TextBox_RD_End_3.Text = "1234"
        Me.TextBox_RD_End_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_End_3.Visible = False
        'TextBox_RD_Temp_3
        Me.TextBox_RD_Temp_3.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Temp_3.Enabled = False
        Me.TextBox_RD_Temp_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Temp_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Temp_3.Location = New System.Drawing.Point(7, 197)
        Me.TextBox_RD_Temp_3.Name = "TextBox_RD_Temp_3"
        Me.TextBox_RD_Temp_3.Size = New System.Drawing.Size(37, 26)
        Me.TextBox_RD_Temp_3.TabIndex = 156
        Me.TextBox_RD_Temp_3.Text = "123"
        Me.TextBox_RD_Temp_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Start_3
        Me.TextBox_RD_Start_3.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Start_3.Enabled = False
        Me.TextBox_RD_Start_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Start_3.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Start_3.Location = New System.Drawing.Point(61, 197)
        Me.TextBox_RD_Start_3.Name = "TextBox_RD_Start_3"
        Me.TextBox_RD_Start_3.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Start_3.TabIndex = 155
        Me.TextBox_RD_Start_3.Text = "1234"
        Me.TextBox_RD_Start_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Vol_2
        Me.TextBox_RD_Vol_2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_RD_Vol_2.Enabled = False
        Me.TextBox_RD_Vol_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Vol_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Vol_2.Location = New System.Drawing.Point(240, 165)
        Me.TextBox_RD_Vol_2.Name = "TextBox_RD_Vol_2"
        Me.TextBox_RD_Vol_2.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Vol_2.TabIndex = 154
        Me.TextBox_RD_Vol_2.Text = "1234"
        Me.TextBox_RD_Vol_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_Vol_2.Visible = False
        'TextBox_RD_End_2
        Me.TextBox_RD_End_2.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_End_2.Enabled = False
        Me.TextBox_RD_End_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_End_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_End_2.Location = New System.Drawing.Point(150, 165)
        Me.TextBox_RD_End_2.Name = "TextBox_RD_End_2"
        Me.TextBox_RD_End_2.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_End_2.TabIndex = 153
        Me.TextBox_RD_End_2.Text = "1234"
        Me.TextBox_RD_End_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_RD_End_2.Visible = False
        'TextBox_RD_Temp_2
        Me.TextBox_RD_Temp_2.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Temp_2.Enabled = False
        Me.TextBox_RD_Temp_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Temp_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Temp_2.Location = New System.Drawing.Point(7, 165)
        Me.TextBox_RD_Temp_2.Name = "TextBox_RD_Temp_2"
        Me.TextBox_RD_Temp_2.Size = New System.Drawing.Size(37, 26)
        Me.TextBox_RD_Temp_2.TabIndex = 152
        Me.TextBox_RD_Temp_2.Text = "123"
        Me.TextBox_RD_Temp_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Start_2
        Me.TextBox_RD_Start_2.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Start_2.Enabled = False
        Me.TextBox_RD_Start_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Start_2.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Start_2.Location = New System.Drawing.Point(61, 165)
        Me.TextBox_RD_Start_2.Name = "TextBox_RD_Start_2"
        Me.TextBox_RD_Start_2.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Start_2.TabIndex = 151
        Me.TextBox_RD_Start_2.Text = "1234"
        Me.TextBox_RD_Start_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Vol_1
        Me.TextBox_RD_Vol_1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox_RD_Vol_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Vol_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Vol_1.Location = New System.Drawing.Point(240, 132)
        Me.TextBox_RD_Vol_1.Name = "TextBox_RD_Vol_1"
        Me.TextBox_RD_Vol_1.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Vol_1.TabIndex = 150
        Me.TextBox_RD_Vol_1.Text = "1234"
        Me.TextBox_RD_Vol_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label48
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label48.Location = New System.Drawing.Point(265, 108)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(33, 16)
        Me.Label48.TabIndex = 149
        Me.Label48.Text = "(CF)"
        'Label49
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label49.Location = New System.Drawing.Point(172, 108)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(33, 16)
        Me.Label49.TabIndex = 148
        Me.Label49.Text = "(CF)"
        'Label50
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label50.Location = New System.Drawing.Point(85, 108)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(33, 16)
        Me.Label50.TabIndex = 147
        Me.Label50.Text = "(CF)"
        'Label51
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label51.Location = New System.Drawing.Point(17, 108)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(24, 16)
        Me.Label51.TabIndex = 142
        Me.Label51.Text = "(F)"
        'Label52
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label52.Location = New System.Drawing.Point(267, 91)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(31, 16)
        Me.Label52.TabIndex = 141
        Me.Label52.Text = "Vol."
        'Label53
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label53.Location = New System.Drawing.Point(64, 5)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(152, 20)
        Me.Label53.TabIndex = 140
        Me.Label53.Text = "Reference Device"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label54
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label54.Location = New System.Drawing.Point(4, 91)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(47, 16)
        Me.Label54.TabIndex = 139
        Me.Label54.Text = "Temp."
        'Label55
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label55.Location = New System.Drawing.Point(173, 91)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(32, 16)
        Me.Label55.TabIndex = 40
        Me.Label55.Text = "End"
        'TextBox_RD_End_1
        Me.TextBox_RD_End_1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_End_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_End_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_End_1.Location = New System.Drawing.Point(150, 132)
        Me.TextBox_RD_End_1.Name = "TextBox_RD_End_1"
        Me.TextBox_RD_End_1.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_End_1.TabIndex = 31
        Me.TextBox_RD_End_1.Text = "1234"
        Me.TextBox_RD_End_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label56
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label56.Location = New System.Drawing.Point(83, 91)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(35, 16)
        Me.Label56.TabIndex = 34
        Me.Label56.Text = "Start"
        'TextBox_RD_Temp_1
        Me.TextBox_RD_Temp_1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Temp_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Temp_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Temp_1.Location = New System.Drawing.Point(7, 132)
        Me.TextBox_RD_Temp_1.Name = "TextBox_RD_Temp_1"
        Me.TextBox_RD_Temp_1.Size = New System.Drawing.Size(37, 26)
        Me.TextBox_RD_Temp_1.TabIndex = 29
        Me.TextBox_RD_Temp_1.Text = "123"
        Me.TextBox_RD_Temp_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox_RD_Start_1
        Me.TextBox_RD_Start_1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_RD_Start_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_RD_Start_1.ForeColor = System.Drawing.Color.SaddleBrown
        Me.TextBox_RD_Start_1.Location = New System.Drawing.Point(61, 132)
        Me.TextBox_RD_Start_1.Name = "TextBox_RD_Start_1"
        Me.TextBox_RD_Start_1.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_RD_Start_1.TabIndex = 28
        Me.TextBox_RD_Start_1.Text = "1234"
        Me.TextBox_RD_Start_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label57
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label57.Location = New System.Drawing.Point(551, 178)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(76, 17)
        Me.Label57.TabIndex = 214
        Me.Label57.Text = "DGM Vol."
        'Label58
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(91, 116)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(30, 15)
        Me.Label58.TabIndex = 213
        Me.Label58.Text = "(CF)"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label59
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Black
        Me.Label59.Location = New System.Drawing.Point(41, 99)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(97, 17)
        Me.Label59.TabIndex = 212
        Me.Label59.Text = "Vol. To Test"
        'TextBox_Flow_Rate_1
        Me.TextBox_Flow_Rate_1.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Flow_Rate_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Rate_1.Location = New System.Drawing.Point(73, 216)
        Me.TextBox_Flow_Rate_1.Name = "TextBox_Flow_Rate_1"
        Me.TextBox_Flow_Rate_1.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_Flow_Rate_1.TabIndex = 210
        Me.TextBox_Flow_Rate_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label60
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Black
        Me.Label60.Location = New System.Drawing.Point(80, 196)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 15)
        Me.Label60.TabIndex = 211
        Me.Label60.Text = "(CFM)"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label61
        Me.Label61.AutoSize = True
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Black
        Me.Label61.Location = New System.Drawing.Point(56, 179)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(79, 17)
        Me.Label61.TabIndex = 209
        Me.Label61.Text = "Flow Rate"
        'Button_Redo
        Me.Button_Redo.AutoSize = True
        Me.Button_Redo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Redo.Location = New System.Drawing.Point(469, 88)
        Me.Button_Redo.Name = "Button_Redo"
        Me.Button_Redo.Size = New System.Drawing.Size(76, 27)
        Me.Button_Redo.TabIndex = 279
        Me.Button_Redo.Text = "Clear All"
        Me.Button_Redo.UseVisualStyleBackColor = True
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(0, 352)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 17)
        Me.Label1.TabIndex = 284
        Me.Label1.Text = "5."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DimGray
        Me.Label2.Location = New System.Drawing.Point(0, 319)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 17)
        Me.Label2.TabIndex = 283
        Me.Label2.Text = "4."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.DimGray
        Me.Label3.Location = New System.Drawing.Point(0, 286)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 17)
        Me.Label3.TabIndex = 282
        Me.Label3.Text = "3."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.DimGray
        Me.Label4.Location = New System.Drawing.Point(0, 254)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 17)
        Me.Label4.TabIndex = 281
        Me.Label4.Text = "2."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DimGray
        Me.Label5.Location = New System.Drawing.Point(0, 221)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 17)
        Me.Label5.TabIndex = 280
        Me.Label5.Text = "1."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Timer_Main
        Me.Timer_Main.Enabled = True
        Me.Timer_Main.Interval = 250
        'TextBox_By
        Me.TextBox_By.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_By.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_By.Location = New System.Drawing.Point(138, 46)
        Me.TextBox_By.Name = "TextBox_By"
        Me.TextBox_By.Size = New System.Drawing.Size(323, 26)
        Me.TextBox_By.TabIndex = 253
        Me.TextBox_By.Text = "John Doe"
        'TextBox1
        Me.TextBox1.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox1.Enabled = False
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox1.Location = New System.Drawing.Point(698, 346)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(45, 26)
        Me.TextBox1.TabIndex = 291
        Me.TextBox1.Text = "99.9"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox2
        Me.TextBox2.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox2.Enabled = False
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox2.Location = New System.Drawing.Point(698, 313)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(45, 26)
        Me.TextBox2.TabIndex = 290
        Me.TextBox2.Text = "99.9"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox3
        Me.TextBox3.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox3.Enabled = False
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox3.Location = New System.Drawing.Point(698, 280)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(45, 26)
        Me.TextBox3.TabIndex = 289
        Me.TextBox3.Text = "99.9"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox4
        Me.TextBox4.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox4.Enabled = False
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox4.Location = New System.Drawing.Point(698, 248)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(45, 26)
        Me.TextBox4.TabIndex = 288
        Me.TextBox4.Text = "99.9"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'TextBox5
        Me.TextBox5.BackColor = System.Drawing.Color.AliceBlue
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox5.Location = New System.Drawing.Point(698, 215)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(45, 26)
        Me.TextBox5.TabIndex = 287
        Me.TextBox5.Text = "120.9"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label7.Location = New System.Drawing.Point(694, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 15)
        Me.Label7.TabIndex = 286
        Me.Label7.Text = "(in-H2O)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label8.Location = New System.Drawing.Point(690, 178)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 17)
        Me.Label8.TabIndex = 285
        Me.Label8.Text = "Delta_H"
        'Cal_Del_H_abs_n_Gamma
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.background_textures_038
        Me.ClientSize = New System.Drawing.Size(996, 490)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button_Redo)
        Me.Controls.Add(Me.TextBox_Notes)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TextBox_DGM_Temp_5)
        Me.Controls.Add(Me.TextBox_DGM_Temp_4)
        Me.Controls.Add(Me.TextBox_DGM_Temp_3)
        Me.Controls.Add(Me.TextBox_DGM_Temp_2)
        Me.Controls.Add(Me.TextBox_DGM_Temp_1)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label_Complete_5)
        Me.Controls.Add(Me.Label_Complete_4)
        Me.Controls.Add(Me.Label_Complete_3)
        Me.Controls.Add(Me.Label_Complete_2)
        Me.Controls.Add(Me.Label_Complete_1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button_Start_5)
        Me.Controls.Add(Me.Button_Start_4)
        Me.Controls.Add(Me.Button_Start_3)
        Me.Controls.Add(Me.Button_Start_2)
        Me.Controls.Add(Me.Button_Start_1)
        Me.Controls.Add(Me.TextBox_Vol_2_Test)
        Me.Controls.Add(Me.Label_Date_Time)
        Me.Controls.Add(Me.TextBox_By)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox_Avg_Del_H_Metric)
        Me.Controls.Add(Me.TextBox_Avg_Del_H_English)
        Me.Controls.Add(Me.TextBox_Avg_DGM_Gamma)
        Me.Controls.Add(Me.TextBox_Del_H_Metric_5)
        Me.Controls.Add(Me.TextBox_Del_H_English_5)
        Me.Controls.Add(Me.TextBox_DGM_Gamma_5)
        Me.Controls.Add(Me.TextBox_DGM_Vol_5)
        Me.Controls.Add(Me.TextBox_Del_H_Metric_4)
        Me.Controls.Add(Me.TextBox_Del_H_English_4)
        Me.Controls.Add(Me.TextBox_DGM_Gamma_4)
        Me.Controls.Add(Me.TextBox_DGM_Vol_4)
        Me.Controls.Add(Me.TextBox_Del_H_Metric_3)
        Me.Controls.Add(Me.TextBox_Del_H_English_3)
        Me.Controls.Add(Me.TextBox_DGM_Gamma_3)
        Me.Controls.Add(Me.TextBox_DGM_Vol_3)
        Me.Controls.Add(Me.TextBox_Del_H_Metric_2)
        Me.Controls.Add(Me.TextBox_Del_H_English_2)
        Me.Controls.Add(Me.TextBox_DGM_Gamma_2)
        Me.Controls.Add(Me.TextBox_DGM_Vol_2)
        Me.Controls.Add(Me.TextBox_Flow_Rate_5)
        Me.Controls.Add(Me.TextBox_Flow_Rate_4)
        Me.Controls.Add(Me.TextBox_Flow_Rate_3)
        Me.Controls.Add(Me.TextBox_Flow_Rate_2)
        Me.Controls.Add(Me.TextBox_Del_H_Metric_1)
        Me.Controls.Add(Me.TextBox_Del_H_English_1)
        Me.Controls.Add(Me.TextBox_DGM_Gamma_1)
        Me.Controls.Add(Me.TextBox_DGM_Vol_1)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Panel_RD)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.TextBox_Flow_Rate_1)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label61)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Cal_Del_H_abs_n_Gamma"
        Me.Text = "Cal_Del_H_abs_n_Gamma"
        Me.Panel_RD.ResumeLayout(False)
        Me.Panel_RD.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
