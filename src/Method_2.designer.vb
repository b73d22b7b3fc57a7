Partial Class Method_2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Method_2))
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_Md = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox_Kp = New System.Windows.Forms.TextBox()
        Me.Label_Kp = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button_More_Ps = New System.Windows.Forms.Button()
        Me.TextBox_BWS = New System.Windows.Forms.TextBox()
        Me.Panel_Stack_Vel_Cal = New System.Windows.Forms.Panel()
        Me.Label_Avg_SQR_Delta_P = New System.Windows.Forms.Label()
        Me.Label_Stack_Temp = New System.Windows.Forms.Label()
        Me.Panel_Line_15 = New System.Windows.Forms.Panel()
        Me.Panel_Line_16 = New System.Windows.Forms.Panel()
        Me.TextBox_Cp = New System.Windows.Forms.TextBox()
        Me.Panel_Line_17 = New System.Windows.Forms.Panel()
        Me.CheckBox_Stack_Pressure_Live = New System.Windows.Forms.CheckBox()
        Me.Panel_Line_18 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox_Stack_Absolute_Pressure = New System.Windows.Forms.TextBox()
        Me.Label_Unit_Pressure = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label_Unit_Temp = New System.Windows.Forms.Label()
        Me.TextBox_Stack_Velocity = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel_Vel_Cal = New System.Windows.Forms.Panel()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label_Stack_Vel_Unit = New System.Windows.Forms.Label()
        Me.Panel_Line_3 = New System.Windows.Forms.Panel()
        Me.Panel_Line_4 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer_Method_2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_SQR_Avg_Del_P = New System.Windows.Forms.Label()
        Me.Label_Read_ONLY = New System.Windows.Forms.Label()
        Me.Panel_Line_14 = New System.Windows.Forms.Panel()
        Me.Panel_Line_13 = New System.Windows.Forms.Panel()
        Me.Panel_Line_12 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel_Line_38 = New System.Windows.Forms.Panel()
        Me.Panel_Line_28 = New System.Windows.Forms.Panel()
        Me.Label_Average_Del_Error = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label_Delta_P_Avg = New System.Windows.Forms.TextBox()
        Me.Label_Unit_Del_P = New System.Windows.Forms.Label()
        Me.Panel_Line_11 = New System.Windows.Forms.Panel()
        Me.Panel_Line_9 = New System.Windows.Forms.Panel()
        Me.Panel_Line_10 = New System.Windows.Forms.Panel()
        Me.Panel_Line_6 = New System.Windows.Forms.Panel()
        Me.Panel_Line_5 = New System.Windows.Forms.Panel()
        Me.Panel_Line_7 = New System.Windows.Forms.Panel()
        Me.Panel_Line_8 = New System.Windows.Forms.Panel()
        Me.TextBox_Stack_Temp_Avg = New System.Windows.Forms.TextBox()
        Me.TextBox_SQR_Delta_P_Avg = New System.Windows.Forms.TextBox()
        Me.Button_Use_This_Number = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Label_Current_Del_P = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_Pitot = New System.Windows.Forms.Button()
        Me.Label_Unit_Type = New System.Windows.Forms.Label()
        Me.Button_Clear_Data = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_H2O_a = New System.Windows.Forms.Label()
        Me.Panel_Measure_Del_P = New System.Windows.Forms.Panel()
        Me.Label_TC_Disconnected = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_Delta_P_Avg_ = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_Avg_Stack_TC = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label_Items_Count = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TextBox_TEMP1 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT1 = New System.Windows.Forms.TextBox()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Label_TP11 = New System.Windows.Forms.Label()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox_POINT42 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.TextBox_POINT49 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT41 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP49 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP2 = New System.Windows.Forms.TextBox()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP8 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT48 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP6 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP47 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP4 = New System.Windows.Forms.TextBox()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP10 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT40 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP12 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP45 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP14 = New System.Windows.Forms.TextBox()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP16 = New System.Windows.Forms.TextBox()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP18 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP43 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP20 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT39 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP22 = New System.Windows.Forms.TextBox()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP24 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP41 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP26 = New System.Windows.Forms.TextBox()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP28 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT38 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP30 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP39 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP32 = New System.Windows.Forms.TextBox()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP34 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP36 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP38 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT45 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP37 = New System.Windows.Forms.TextBox()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP40 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT30 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP42 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP35 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP44 = New System.Windows.Forms.TextBox()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP46 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT44 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP48 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP31 = New System.Windows.Forms.TextBox()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.TextBox_POINT37 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP33 = New System.Windows.Forms.TextBox()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.TextBox_POINT43 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP29 = New System.Windows.Forms.TextBox()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.TextBox_POINT28 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP27 = New System.Windows.Forms.TextBox()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.TextBox_POINT35 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP25 = New System.Windows.Forms.TextBox()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.TextBox_POINT34 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP23 = New System.Windows.Forms.TextBox()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.TextBox_POINT33 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP21 = New System.Windows.Forms.TextBox()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.TextBox_POINT26 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP19 = New System.Windows.Forms.TextBox()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.TextBox_POINT36 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP17 = New System.Windows.Forms.TextBox()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.TextBox_POINT27 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP15 = New System.Windows.Forms.TextBox()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TextBox_POINT13 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP13 = New System.Windows.Forms.TextBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.TextBox_POINT32 = New System.Windows.Forms.TextBox()
        Me.TextBox_TEMP11 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT25 = New System.Windows.Forms.TextBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP9 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT11 = New System.Windows.Forms.TextBox()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP7 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT31 = New System.Windows.Forms.TextBox()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP5 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT24 = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.TextBox_TEMP3 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT23 = New System.Windows.Forms.TextBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.TextBox_POINT10 = New System.Windows.Forms.TextBox()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TextBox_POINT22 = New System.Windows.Forms.TextBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.TextBox_POINT21 = New System.Windows.Forms.TextBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.TextBox_POINT9 = New System.Windows.Forms.TextBox()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.TextBox_POINT20 = New System.Windows.Forms.TextBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label_TP2 = New System.Windows.Forms.Label()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox_POINT17 = New System.Windows.Forms.TextBox()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.TextBox_POINT8 = New System.Windows.Forms.TextBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.TextBox_POINT14 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Label_TP3 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox_POINT7 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT12 = New System.Windows.Forms.TextBox()
        Me.Label_TP4 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.TextBox_POINT6 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT18 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label_TP5 = New System.Windows.Forms.Label()
        Me.TextBox_POINT5 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT15 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT4 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT3 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT19 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT2 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT16 = New System.Windows.Forms.TextBox()
        Me.Label_TP6 = New System.Windows.Forms.Label()
        Me.Label_TP8 = New System.Windows.Forms.Label()
        Me.Label_TP7 = New System.Windows.Forms.Label()
        Me.Label_TP9 = New System.Windows.Forms.Label()
        Me.Label_TP10 = New System.Windows.Forms.Label()
        Me.Label_TP12 = New System.Windows.Forms.Label()
        Me.Label_TP13 = New System.Windows.Forms.Label()
        Me.Label_TP14 = New System.Windows.Forms.Label()
        Me.Label_TP15 = New System.Windows.Forms.Label()
        Me.Label_TP16 = New System.Windows.Forms.Label()
        Me.Label_TP17 = New System.Windows.Forms.Label()
        Me.Label_TP18 = New System.Windows.Forms.Label()
        Me.Label_TP19 = New System.Windows.Forms.Label()
        Me.Label_TP20 = New System.Windows.Forms.Label()
        Me.Label_TP21 = New System.Windows.Forms.Label()
        Me.Label_TP22 = New System.Windows.Forms.Label()
        Me.Label_TP23 = New System.Windows.Forms.Label()
        Me.Label_TP24 = New System.Windows.Forms.Label()
        Me.Label_TP25 = New System.Windows.Forms.Label()
        Me.Label_TP26 = New System.Windows.Forms.Label()
        Me.Label_TP27 = New System.Windows.Forms.Label()
        Me.Label_TP28 = New System.Windows.Forms.Label()
        Me.Label_TP29 = New System.Windows.Forms.Label()
        Me.Label_TP30 = New System.Windows.Forms.Label()
        Me.Label_TP31 = New System.Windows.Forms.Label()
        Me.Label_TP32 = New System.Windows.Forms.Label()
        Me.Label_TP33 = New System.Windows.Forms.Label()
        Me.Label_TP34 = New System.Windows.Forms.Label()
        Me.Label_TP35 = New System.Windows.Forms.Label()
        Me.Label_TP36 = New System.Windows.Forms.Label()
        Me.Label_TP37 = New System.Windows.Forms.Label()
        Me.Label_TP38 = New System.Windows.Forms.Label()
        Me.Label_TP49 = New System.Windows.Forms.Label()
        Me.Label_TP48 = New System.Windows.Forms.Label()
        Me.Label_TP47 = New System.Windows.Forms.Label()
        Me.Label_TP46 = New System.Windows.Forms.Label()
        Me.Label_TP45 = New System.Windows.Forms.Label()
        Me.Label_TP44 = New System.Windows.Forms.Label()
        Me.Label_TP43 = New System.Windows.Forms.Label()
        Me.Label_TP42 = New System.Windows.Forms.Label()
        Me.Label_TP41 = New System.Windows.Forms.Label()
        Me.Label_TP40 = New System.Windows.Forms.Label()
        Me.Label_TP39 = New System.Windows.Forms.Label()
        Me.Label_TP1 = New System.Windows.Forms.Label()
        Me.TextBox_POINT29 = New System.Windows.Forms.TextBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.TextBox_POINT47 = New System.Windows.Forms.TextBox()
        Me.TextBox_POINT46 = New System.Windows.Forms.TextBox()
        Me.Label_Stack_Temperature = New System.Windows.Forms.Label()
        Me.Label_201a_Required = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label_H2O_b = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label_Delta_P_Avg_Measuring = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button_Set_Sample_Time = New System.Windows.Forms.Button()
        Me.Panel_Line_2 = New System.Windows.Forms.Panel()
        Me.Panel_Line_1 = New System.Windows.Forms.Panel()
        Me.Panel_Line_19 = New System.Windows.Forms.Panel()
        Me.Panel_Stack_Vel_Cal.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Vel_Cal.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Measure_Del_P.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(13, 133)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(15, 16)
        Me.Label21.TabIndex = 794
        Me.Label21.Text = "s"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(15, 16)
        Me.Label19.TabIndex = 793
        Me.Label19.Text = "s"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(19, 193)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 15)
        Me.Label25.TabIndex = 799
        Me.Label25.Text = "ws"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(4, 177)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(183, 29)
        Me.Label22.TabIndex = 796
        Me.Label22.Text = "B   - Moisture Fraction "
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Md
        '
        Me.TextBox_Md.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Md.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Md.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Md.Location = New System.Drawing.Point(274, 152)
        Me.TextBox_Md.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_Md.Name = "TextBox_Md"
        Me.TextBox_Md.Size = New System.Drawing.Size(70, 26)
        Me.TextBox_Md.TabIndex = 788
        Me.TextBox_Md.Text = "29"
        Me.TextBox_Md.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(177, 182)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(39, 18)
        Me.Label32.TabIndex = 801
        Me.Label32.Text = "( % )"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(342, 184)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(98, 18)
        Me.Label26.TabIndex = 806
        Me.Label26.Text = "[range: 0 - 99]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Blue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(-2, -1)
        Me.Label10.Margin = New System.Windows.Forms.Padding(0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(452, 30)
        Me.Label10.TabIndex = 772
        Me.Label10.Text = "( Optional )  Stack Velocity Calculation"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Kp
        '
        Me.TextBox_Kp.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Kp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Kp.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Kp.Location = New System.Drawing.Point(274, 23)
        Me.TextBox_Kp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_Kp.Name = "TextBox_Kp"
        Me.TextBox_Kp.Size = New System.Drawing.Size(70, 26)
        Me.TextBox_Kp.TabIndex = 788
        Me.TextBox_Kp.Text = "99.9999"
        Me.TextBox_Kp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Kp
        '
        Me.Label_Kp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Kp.Location = New System.Drawing.Point(347, 22)
        Me.Label_Kp.Name = "Label_Kp"
        Me.Label_Kp.Size = New System.Drawing.Size(77, 26)
        Me.Label_Kp.TabIndex = 822
        Me.Label_Kp.Text = "  [ 26.056 ]"
        Me.Label_Kp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Green
        Me.Label30.Location = New System.Drawing.Point(20, 164)
        Me.Label30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 15)
        Me.Label30.TabIndex = 821
        Me.Label30.Text = "d"
        '
        'Button_More_Ps
        '
        Me.Button_More_Ps.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_More_Ps.ForeColor = System.Drawing.Color.Purple
        Me.Button_More_Ps.Location = New System.Drawing.Point(222, 128)
        Me.Button_More_Ps.Name = "Button_More_Ps"
        Me.Button_More_Ps.Size = New System.Drawing.Size(50, 25)
        Me.Button_More_Ps.TabIndex = 789
        Me.Button_More_Ps.Text = "MORE"
        Me.Button_More_Ps.UseVisualStyleBackColor = True
        '
        'TextBox_BWS
        '
        Me.TextBox_BWS.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_BWS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BWS.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_BWS.Location = New System.Drawing.Point(274, 178)
        Me.TextBox_BWS.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_BWS.Name = "TextBox_BWS"
        Me.TextBox_BWS.Size = New System.Drawing.Size(70, 26)
        Me.TextBox_BWS.TabIndex = 795
        Me.TextBox_BWS.Text = ".18"
        Me.TextBox_BWS.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel_Stack_Vel_Cal
        '
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Button_More_Ps)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label_Avg_SQR_Delta_P)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label_Stack_Temp)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Panel_Line_15)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Panel_Line_16)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.TextBox_Cp)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Panel_Line_17)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.TextBox_Kp)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label_Kp)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label30)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.TextBox_BWS)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label26)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label32)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label25)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label22)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.TextBox_Md)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label21)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label19)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.CheckBox_Stack_Pressure_Live)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Panel_Line_18)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Panel11)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label11)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.TextBox_Stack_Absolute_Pressure)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.Label_Unit_Pressure)
        Me.Panel_Stack_Vel_Cal.Controls.Add(Me.PictureBox2)
        Me.Panel_Stack_Vel_Cal.Location = New System.Drawing.Point(8, 77)
        Me.Panel_Stack_Vel_Cal.Name = "Panel_Stack_Vel_Cal"
        Me.Panel_Stack_Vel_Cal.Size = New System.Drawing.Size(442, 208)
        Me.Panel_Stack_Vel_Cal.TabIndex = 783
        Me.Panel_Stack_Vel_Cal.Visible = False
        '
        'Label_Avg_SQR_Delta_P
        '
        Me.Label_Avg_SQR_Delta_P.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Avg_SQR_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Avg_SQR_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Avg_SQR_Delta_P.ForeColor = System.Drawing.Color.Blue
        Me.Label_Avg_SQR_Delta_P.Location = New System.Drawing.Point(274, 100)
        Me.Label_Avg_SQR_Delta_P.Name = "Label_Avg_SQR_Delta_P"
        Me.Label_Avg_SQR_Delta_P.Size = New System.Drawing.Size(70, 26)
        Me.Label_Avg_SQR_Delta_P.TabIndex = 839
        Me.Label_Avg_SQR_Delta_P.Text = "221"
        Me.Label_Avg_SQR_Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack_Temp
        '
        Me.Label_Stack_Temp.BackColor = System.Drawing.Color.White
        Me.Label_Stack_Temp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Stack_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Temp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Stack_Temp.Location = New System.Drawing.Point(274, 74)
        Me.Label_Stack_Temp.Name = "Label_Stack_Temp"
        Me.Label_Stack_Temp.Size = New System.Drawing.Size(70, 26)
        Me.Label_Stack_Temp.TabIndex = 838
        Me.Label_Stack_Temp.Text = "221"
        Me.Label_Stack_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Line_15
        '
        Me.Panel_Line_15.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_15.ForeColor = System.Drawing.Color.Tan
        Me.Panel_Line_15.Location = New System.Drawing.Point(419, 98)
        Me.Panel_Line_15.Name = "Panel_Line_15"
        Me.Panel_Line_15.Size = New System.Drawing.Size(74, 2)
        Me.Panel_Line_15.TabIndex = 837
        Me.Panel_Line_15.Visible = False
        '
        'Panel_Line_16
        '
        Me.Panel_Line_16.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_16.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_16.Location = New System.Drawing.Point(417, 87)
        Me.Panel_Line_16.Name = "Panel_Line_16"
        Me.Panel_Line_16.Size = New System.Drawing.Size(2, 26)
        Me.Panel_Line_16.TabIndex = 836
        Me.Panel_Line_16.Visible = False
        '
        'TextBox_Cp
        '
        Me.TextBox_Cp.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Cp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cp.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Cp.Location = New System.Drawing.Point(274, 48)
        Me.TextBox_Cp.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_Cp.Name = "TextBox_Cp"
        Me.TextBox_Cp.Size = New System.Drawing.Size(70, 26)
        Me.TextBox_Cp.TabIndex = 787
        Me.TextBox_Cp.Text = " .792"
        Me.TextBox_Cp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel_Line_17
        '
        Me.Panel_Line_17.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_17.ForeColor = System.Drawing.Color.Tan
        Me.Panel_Line_17.Location = New System.Drawing.Point(344, 87)
        Me.Panel_Line_17.Name = "Panel_Line_17"
        Me.Panel_Line_17.Size = New System.Drawing.Size(74, 2)
        Me.Panel_Line_17.TabIndex = 823
        Me.Panel_Line_17.Visible = False
        '
        'CheckBox_Stack_Pressure_Live
        '
        Me.CheckBox_Stack_Pressure_Live.AutoSize = True
        Me.CheckBox_Stack_Pressure_Live.Location = New System.Drawing.Point(385, -20)
        Me.CheckBox_Stack_Pressure_Live.Name = "CheckBox_Stack_Pressure_Live"
        Me.CheckBox_Stack_Pressure_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Stack_Pressure_Live.TabIndex = 791
        Me.CheckBox_Stack_Pressure_Live.UseVisualStyleBackColor = True
        Me.CheckBox_Stack_Pressure_Live.Visible = False
        '
        'Panel_Line_18
        '
        Me.Panel_Line_18.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_18.ForeColor = System.Drawing.Color.Tan
        Me.Panel_Line_18.Location = New System.Drawing.Point(344, 111)
        Me.Panel_Line_18.Name = "Panel_Line_18"
        Me.Panel_Line_18.Size = New System.Drawing.Size(74, 2)
        Me.Panel_Line_18.TabIndex = 787
        Me.Panel_Line_18.Visible = False
        '
        'Panel11
        '
        Me.Panel11.Location = New System.Drawing.Point(8, 0)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(274, 27)
        Me.Panel11.TabIndex = 787
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 151)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(269, 29)
        Me.Label11.TabIndex = 787
        Me.Label11.Text = "M   - Molecular Weight (dry gas)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Stack_Absolute_Pressure
        '
        Me.TextBox_Stack_Absolute_Pressure.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Stack_Absolute_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Stack_Absolute_Pressure.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_Stack_Absolute_Pressure.Location = New System.Drawing.Point(274, 126)
        Me.TextBox_Stack_Absolute_Pressure.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_Stack_Absolute_Pressure.Name = "TextBox_Stack_Absolute_Pressure"
        Me.TextBox_Stack_Absolute_Pressure.Size = New System.Drawing.Size(70, 26)
        Me.TextBox_Stack_Absolute_Pressure.TabIndex = 784
        Me.TextBox_Stack_Absolute_Pressure.Text = "9999.9"
        Me.TextBox_Stack_Absolute_Pressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Unit_Pressure
        '
        Me.Label_Unit_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Pressure.ForeColor = System.Drawing.Color.Purple
        Me.Label_Unit_Pressure.Location = New System.Drawing.Point(342, 126)
        Me.Label_Unit_Pressure.Name = "Label_Unit_Pressure"
        Me.Label_Unit_Pressure.Size = New System.Drawing.Size(79, 26)
        Me.Label_Unit_Pressure.TabIndex = 789
        Me.Label_Unit_Pressure.Text = "mm-Hg"
        Me.Label_Unit_Pressure.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-2, -5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(272, 159)
        Me.PictureBox2.TabIndex = 781
        Me.PictureBox2.TabStop = False
        '
        'Label_Unit_Temp
        '
        Me.Label_Unit_Temp.AutoSize = True
        Me.Label_Unit_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Temp.Location = New System.Drawing.Point(307, 37)
        Me.Label_Unit_Temp.Name = "Label_Unit_Temp"
        Me.Label_Unit_Temp.Size = New System.Drawing.Size(68, 20)
        Me.Label_Unit_Temp.TabIndex = 787
        Me.Label_Unit_Temp.Text = "°F (Ts)*"
        Me.Label_Unit_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Stack_Velocity
        '
        Me.TextBox_Stack_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Stack_Velocity.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Stack_Velocity.Location = New System.Drawing.Point(283, 293)
        Me.TextBox_Stack_Velocity.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_Stack_Velocity.Name = "TextBox_Stack_Velocity"
        Me.TextBox_Stack_Velocity.Size = New System.Drawing.Size(69, 26)
        Me.TextBox_Stack_Velocity.TabIndex = 785
        Me.TextBox_Stack_Velocity.Text = " 29.92"
        Me.TextBox_Stack_Velocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.ForeColor = System.Drawing.Color.Blue
        Me.Panel3.Location = New System.Drawing.Point(272, 286)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(90, 2)
        Me.Panel3.TabIndex = 792
        '
        'Panel_Vel_Cal
        '
        Me.Panel_Vel_Cal.BackColor = System.Drawing.Color.OldLace
        Me.Panel_Vel_Cal.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Vel_Cal.Controls.Add(Me.PictureBox5)
        Me.Panel_Vel_Cal.Controls.Add(Me.Label15)
        Me.Panel_Vel_Cal.Controls.Add(Me.PictureBox3)
        Me.Panel_Vel_Cal.Controls.Add(Me.Label10)
        Me.Panel_Vel_Cal.Controls.Add(Me.Panel_Stack_Vel_Cal)
        Me.Panel_Vel_Cal.Controls.Add(Me.TextBox_Stack_Velocity)
        Me.Panel_Vel_Cal.Controls.Add(Me.Label_Stack_Vel_Unit)
        Me.Panel_Vel_Cal.Controls.Add(Me.Panel3)
        Me.Panel_Vel_Cal.Location = New System.Drawing.Point(494, 36)
        Me.Panel_Vel_Cal.Name = "Panel_Vel_Cal"
        Me.Panel_Vel_Cal.Size = New System.Drawing.Size(451, 325)
        Me.Panel_Vel_Cal.TabIndex = 830
        '
        'PictureBox5
        '
        Me.PictureBox5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(240, 49)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(210, 35)
        Me.PictureBox5.TabIndex = 827
        Me.PictureBox5.TabStop = False
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label15.Location = New System.Drawing.Point(134, 291)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(146, 27)
        Me.Label15.TabIndex = 784
        Me.Label15.Text = "Stack Velocity:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(35, 38)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(184, 63)
        Me.PictureBox3.TabIndex = 782
        Me.PictureBox3.TabStop = False
        '
        'Label_Stack_Vel_Unit
        '
        Me.Label_Stack_Vel_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Vel_Unit.Location = New System.Drawing.Point(353, 291)
        Me.Label_Stack_Vel_Unit.Name = "Label_Stack_Vel_Unit"
        Me.Label_Stack_Vel_Unit.Size = New System.Drawing.Size(55, 29)
        Me.Label_Stack_Vel_Unit.TabIndex = 786
        Me.Label_Stack_Vel_Unit.Text = "ft/sec"
        Me.Label_Stack_Vel_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Line_3
        '
        Me.Panel_Line_3.BackColor = System.Drawing.Color.Brown
        Me.Panel_Line_3.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_3.Location = New System.Drawing.Point(479, 443)
        Me.Panel_Line_3.Name = "Panel_Line_3"
        Me.Panel_Line_3.Size = New System.Drawing.Size(2, 88)
        Me.Panel_Line_3.TabIndex = 670
        Me.Panel_Line_3.Visible = False
        '
        'Panel_Line_4
        '
        Me.Panel_Line_4.BackColor = System.Drawing.Color.Brown
        Me.Panel_Line_4.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_4.Location = New System.Drawing.Point(479, 441)
        Me.Panel_Line_4.Name = "Panel_Line_4"
        Me.Panel_Line_4.Size = New System.Drawing.Size(35, 2)
        Me.Panel_Line_4.TabIndex = 831
        Me.Panel_Line_4.Visible = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(266, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 22)
        Me.Label2.TabIndex = 762
        Me.Label2.Text = "Current"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(216, 72)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(53, 22)
        Me.Label36.TabIndex = 670
        Me.Label36.Text = "TP #"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(267, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 22)
        Me.Label3.TabIndex = 763
        Me.Label3.Text = "Delta-P"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Timer_Method_2
        '
        Me.Timer_Method_2.Enabled = True
        Me.Timer_Method_2.Interval = 350
        '
        'Label_SQR_Avg_Del_P
        '
        Me.Label_SQR_Avg_Del_P.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_SQR_Avg_Del_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_SQR_Avg_Del_P.ForeColor = System.Drawing.Color.Blue
        Me.Label_SQR_Avg_Del_P.Location = New System.Drawing.Point(158, 35)
        Me.Label_SQR_Avg_Del_P.Name = "Label_SQR_Avg_Del_P"
        Me.Label_SQR_Avg_Del_P.Size = New System.Drawing.Size(78, 22)
        Me.Label_SQR_Avg_Del_P.TabIndex = 772
        Me.Label_SQR_Avg_Del_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Yellow
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(20, 472)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 837
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Panel_Line_14
        '
        Me.Panel_Line_14.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_14.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_14.Location = New System.Drawing.Point(936, 212)
        Me.Panel_Line_14.Name = "Panel_Line_14"
        Me.Panel_Line_14.Size = New System.Drawing.Size(20, 2)
        Me.Panel_Line_14.TabIndex = 836
        Me.Panel_Line_14.Visible = False
        '
        'Panel_Line_13
        '
        Me.Panel_Line_13.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_13.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_13.Location = New System.Drawing.Point(954, 213)
        Me.Panel_Line_13.Name = "Panel_Line_13"
        Me.Panel_Line_13.Size = New System.Drawing.Size(2, 215)
        Me.Panel_Line_13.TabIndex = 835
        Me.Panel_Line_13.Visible = False
        '
        'Panel_Line_12
        '
        Me.Panel_Line_12.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_12.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_12.Location = New System.Drawing.Point(921, 427)
        Me.Panel_Line_12.Name = "Panel_Line_12"
        Me.Panel_Line_12.Size = New System.Drawing.Size(35, 2)
        Me.Panel_Line_12.TabIndex = 834
        Me.Panel_Line_12.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Honeydew
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Panel_Line_38)
        Me.Panel4.Controls.Add(Me.Panel_Line_28)
        Me.Panel4.Controls.Add(Me.Label_Average_Del_Error)
        Me.Panel4.Controls.Add(Me.PictureBox7)
        Me.Panel4.Controls.Add(Me.Label_Delta_P_Avg)
        Me.Panel4.Controls.Add(Me.Label_Unit_Temp)
        Me.Panel4.Controls.Add(Me.Label_Unit_Del_P)
        Me.Panel4.Controls.Add(Me.Panel_Line_11)
        Me.Panel4.Controls.Add(Me.Panel_Line_9)
        Me.Panel4.Controls.Add(Me.Panel_Line_10)
        Me.Panel4.Controls.Add(Me.Panel_Line_6)
        Me.Panel4.Controls.Add(Me.Panel_Line_5)
        Me.Panel4.Controls.Add(Me.Panel_Line_7)
        Me.Panel4.Controls.Add(Me.Panel_Line_8)
        Me.Panel4.Controls.Add(Me.TextBox_Stack_Temp_Avg)
        Me.Panel4.Controls.Add(Me.TextBox_SQR_Delta_P_Avg)
        Me.Panel4.Controls.Add(Me.Button_Use_This_Number)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.Controls.Add(Me.Label12)
        Me.Panel4.Location = New System.Drawing.Point(494, 367)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(450, 173)
        Me.Panel4.TabIndex = 833
        '
        'Panel_Line_38
        '
        Me.Panel_Line_38.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_38.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_38.Location = New System.Drawing.Point(210, 98)
        Me.Panel_Line_38.Name = "Panel_Line_38"
        Me.Panel_Line_38.Size = New System.Drawing.Size(20, 2)
        Me.Panel_Line_38.TabIndex = 830
        Me.Panel_Line_38.Visible = False
        '
        'Panel_Line_28
        '
        Me.Panel_Line_28.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_28.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_28.Location = New System.Drawing.Point(210, 73)
        Me.Panel_Line_28.Name = "Panel_Line_28"
        Me.Panel_Line_28.Size = New System.Drawing.Size(2, 26)
        Me.Panel_Line_28.TabIndex = 838
        Me.Panel_Line_28.Visible = False
        '
        'Label_Average_Del_Error
        '
        Me.Label_Average_Del_Error.AutoSize = True
        Me.Label_Average_Del_Error.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Average_Del_Error.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Average_Del_Error.ForeColor = System.Drawing.Color.Red
        Me.Label_Average_Del_Error.Location = New System.Drawing.Point(126, 88)
        Me.Label_Average_Del_Error.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Average_Del_Error.Name = "Label_Average_Del_Error"
        Me.Label_Average_Del_Error.Size = New System.Drawing.Size(102, 20)
        Me.Label_Average_Del_Error.TabIndex = 849
        Me.Label_Average_Del_Error.Text = "Error! >>>   "
        Me.Label_Average_Del_Error.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Average_Del_Error.Visible = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.LightCyan
        Me.PictureBox7.BackgroundImage = CType(resources.GetObject("PictureBox7.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PictureBox7.ErrorImage = Nothing
        Me.PictureBox7.Location = New System.Drawing.Point(287, 86)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(59, 26)
        Me.PictureBox7.TabIndex = 848
        Me.PictureBox7.TabStop = False
        '
        'Label_Delta_P_Avg
        '
        Me.Label_Delta_P_Avg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_Delta_P_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Avg.ForeColor = System.Drawing.Color.Blue
        Me.Label_Delta_P_Avg.Location = New System.Drawing.Point(229, 86)
        Me.Label_Delta_P_Avg.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Delta_P_Avg.Name = "Label_Delta_P_Avg"
        Me.Label_Delta_P_Avg.Size = New System.Drawing.Size(56, 26)
        Me.Label_Delta_P_Avg.TabIndex = 842
        Me.Label_Delta_P_Avg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Unit_Del_P
        '
        Me.Label_Unit_Del_P.AutoSize = True
        Me.Label_Unit_Del_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Del_P.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Unit_Del_P.Location = New System.Drawing.Point(307, 60)
        Me.Label_Unit_Del_P.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Unit_Del_P.Name = "Label_Unit_Del_P"
        Me.Label_Unit_Del_P.Size = New System.Drawing.Size(96, 20)
        Me.Label_Unit_Del_P.TabIndex = 788
        Me.Label_Unit_Del_P.Text = "mm-water**"
        Me.Label_Unit_Del_P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Line_11
        '
        Me.Panel_Line_11.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_11.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_11.Location = New System.Drawing.Point(425, 47)
        Me.Panel_Line_11.Name = "Panel_Line_11"
        Me.Panel_Line_11.Size = New System.Drawing.Size(2, 26)
        Me.Panel_Line_11.TabIndex = 841
        Me.Panel_Line_11.Visible = False
        '
        'Panel_Line_9
        '
        Me.Panel_Line_9.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_9.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_9.Location = New System.Drawing.Point(286, 47)
        Me.Panel_Line_9.Name = "Panel_Line_9"
        Me.Panel_Line_9.Size = New System.Drawing.Size(140, 2)
        Me.Panel_Line_9.TabIndex = 840
        Me.Panel_Line_9.Visible = False
        '
        'Panel_Line_10
        '
        Me.Panel_Line_10.BackColor = System.Drawing.Color.Tan
        Me.Panel_Line_10.ForeColor = System.Drawing.Color.Blue
        Me.Panel_Line_10.Location = New System.Drawing.Point(286, 72)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
    End Sub

End Class
