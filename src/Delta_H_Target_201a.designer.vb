Partial Class Delta_H_Target_201a
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TextBox_CO2 = New System.Windows.Forms.TextBox()
        Me.TextBox_TS_ = New System.Windows.Forms.TextBox()
        Me.TextBox_Moisture_Content = New System.Windows.Forms.TextBox()
        Me.TextBox_TM_ = New System.Windows.Forms.TextBox()
        Me.TextBox_P_Bar = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Del_H_Abs = New System.Windows.Forms.TextBox()
        Me.TextBox_Cp = New System.Windows.Forms.TextBox()
        Me.TextBox_Pg_Static = New System.Windows.Forms.TextBox()
        Me.TextBox_O2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE = New System.Windows.Forms.TextBox()
        Me.TextBox_Delta_P_Avg = New System.Windows.Forms.TextBox()
        Me.TextBox_Delta_P_1 = New System.Windows.Forms.TextBox()
        Me.Label_Unit_Avg_Delta_P = New System.Windows.Forms.Label()
        Me.Label_Unit_Delta_P_1st = New System.Windows.Forms.Label()
        Me.Label_Unit_Avg_Stack_Temp = New System.Windows.Forms.Label()
        Me.Label_Unit_Meter_Temp = New System.Windows.Forms.Label()
        Me.Label_Unit_Delta_H_Abs = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label_Unit_Pg_Static = New System.Windows.Forms.Label()
        Me.Label_Unit_Pbar = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TextBox_TS_Abs = New System.Windows.Forms.TextBox()
        Me.Label_Unit_Avg_Stack_Temp_Abs0 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_Not_Avg = New System.Windows.Forms.Label()
        Me.Label_Not_Avg2 = New System.Windows.Forms.Label()
        Me.Button_Debug_Fill_In_Values = New System.Windows.Forms.Button()
        Me.Label_Not_Average = New System.Windows.Forms.Label()
        Me.CheckBox_Meter_Temp_Live = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Stack_Temp_Live = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Delta_P_Live = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Pbar_Live = New System.Windows.Forms.CheckBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button_Debug_English = New System.Windows.Forms.Button()
        Me.Label_Bws = New System.Windows.Forms.Label()
        Me.Label_Unit_Avg_Meter_Temp_Abs0 = New System.Windows.Forms.Label()
        Me.TextBox_TM_Abs = New System.Windows.Forms.TextBox()
        Me.Button_Use_Current_Pbar = New System.Windows.Forms.Button()
        Me.Button_Use_Current_Delta_H_Abs = New System.Windows.Forms.Button()
        Me.Label_Auto_Fillin = New System.Windows.Forms.Label()
        Me.Label_Point1 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label_Unit_Velocity = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox_Md_Dry = New System.Windows.Forms.TextBox()
        Me.TextBox_Md_Wet = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox_Viscosity = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TextBox_Abs_Stack_Pressure = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TextBox_Velocity = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label_Unit_Ps = New System.Windows.Forms.Label()
        Me.Label_Unit_Mw = New System.Windows.Forms.Label()
        Me.Label_Unit_Md = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_Qs_ = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label_Unit_Qs_1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_Qs_LPM = New System.Windows.Forms.Label()
        Me.Label_Qs_m3 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label_Unit_Qs_or = New System.Windows.Forms.Label()
        Me.Label_Qs_Used = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadioButton_PM25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PM10 = New System.Windows.Forms.RadioButton()
        Me.Label_Qiv_2 = New System.Windows.Forms.Label()
        Me.Label_Qiv_1 = New System.Windows.Forms.Label()
        Me.Label_Nre = New System.Windows.Forms.Label()
        Me.Label_Qs = New System.Windows.Forms.Label()
        Me.Label_D50T = New System.Windows.Forms.Label()
        Me.Label_D50LL = New System.Windows.Forms.Label()
        Me.Label_Cunningham = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label_Qiv_2_ = New System.Windows.Forms.Label()
        Me.Label_Qiv_1_ = New System.Windows.Forms.Label()
        Me.Label_Reynolds_Number_ = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Unit_Qs_2 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label_Manual_Units = New System.Windows.Forms.Label()
        Me.Label_Manual_Target_Del_H = New System.Windows.Forms.Label()
        Me.CheckBox_Manual_Del_H_Target = New System.Windows.Forms.CheckBox()
        Me.Label_Delta_H_Target = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox_Delta_H_Target_inH2O = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label_Eq11 = New System.Windows.Forms.Label()
        Me.Label_Uint_Delta_H_Target = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Accept2 = New System.Windows.Forms.Button()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_CO2
        '
        Me.TextBox_CO2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_CO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_CO2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_CO2.Location = New System.Drawing.Point(176, 46)
        Me.TextBox_CO2.Name = "TextBox_CO2"
        Me.TextBox_CO2.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_CO2.TabIndex = 42
        Me.TextBox_CO2.Text = "20"
        Me.TextBox_CO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TS_
        '
        Me.TextBox_TS_.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_TS_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TS_.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TS_.Location = New System.Drawing.Point(176, 269)
        Me.TextBox_TS_.Name = "TextBox_TS_"
        Me.TextBox_TS_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_TS_.TabIndex = 51
        Me.TextBox_TS_.Text = "37.8"
        Me.TextBox_TS_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Moisture_Content
        '
        Me.TextBox_Moisture_Content.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Moisture_Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Moisture_Content.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Moisture_Content.Location = New System.Drawing.Point(176, 96)
        Me.TextBox_Moisture_Content.Name = "TextBox_Moisture_Content"
        Me.TextBox_Moisture_Content.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Moisture_Content.TabIndex = 44
        Me.TextBox_Moisture_Content.Text = "9"
        Me.TextBox_Moisture_Content.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TM_
        '
        Me.TextBox_TM_.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_TM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_TM_.Location = New System.Drawing.Point(176, 244)
        Me.TextBox_TM_.Name = "TextBox_TM_"
        Me.TextBox_TM_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_TM_.TabIndex = 49
        Me.TextBox_TM_.Text = "48.9"
        Me.TextBox_TM_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_P_Bar
        '
        Me.TextBox_P_Bar.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_P_Bar.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_P_Bar.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_P_Bar.Location = New System.Drawing.Point(176, 146)
        Me.TextBox_P_Bar.Name = "TextBox_P_Bar"
        Me.TextBox_P_Bar.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_P_Bar.TabIndex = 48
        Me.TextBox_P_Bar.Text = "760"
        Me.TextBox_P_Bar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Del_H_Abs
        '
        Me.TextBox_DGM_Del_H_Abs.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_DGM_Del_H_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Del_H_Abs.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_DGM_Del_H_Abs.Location = New System.Drawing.Point(176, 220)
        Me.TextBox_DGM_Del_H_Abs.Name = "TextBox_DGM_Del_H_Abs"
        Me.TextBox_DGM_Del_H_Abs.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_DGM_Del_H_Abs.TabIndex = 47
        Me.TextBox_DGM_Del_H_Abs.Text = "46.700"
        Me.TextBox_DGM_Del_H_Abs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Cp
        '
        Me.TextBox_Cp.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Cp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cp.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Cp.Location = New System.Drawing.Point(176, 196)
        Me.TextBox_Cp.Name = "TextBox_Cp"
        Me.TextBox_Cp.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Cp.TabIndex = 46
        Me.TextBox_Cp.Text = "0.84"
        Me.TextBox_Cp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Pg_Static
        '
        Me.TextBox_Pg_Static.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Pg_Static.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Pg_Static.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Pg_Static.Location = New System.Drawing.Point(176, 171)
        Me.TextBox_Pg_Static.Name = "TextBox_Pg_Static"
        Me.TextBox_Pg_Static.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Pg_Static.TabIndex = 45
        Me.TextBox_Pg_Static.Text = "50.80"
        Me.TextBox_Pg_Static.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_O2
        '
        Me.TextBox_O2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_O2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_O2.Location = New System.Drawing.Point(176, 71)
        Me.TextBox_O2.Name = "TextBox_O2"
        Me.TextBox_O2.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_O2.TabIndex = 43
        Me.TextBox_O2.Text = "18"
        Me.TextBox_O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 272)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(153, 20)
        Me.Label8.TabIndex = 721
        Me.Label8.Text = "Avg. Stack Temp."
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(153, 20)
        Me.Label2.TabIndex = 722
        Me.Label2.Text = "CO2"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(5, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(153, 20)
        Me.Label3.TabIndex = 723
        Me.Label3.Text = "O2,dry"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(5, 99)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 20)
        Me.Label4.TabIndex = 724
        Me.Label4.Text = "%Bws"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(5, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 20)
        Me.Label5.TabIndex = 725
        Me.Label5.Text = "Pbar"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(153, 20)
        Me.Label7.TabIndex = 726
        Me.Label7.Text = "Pg, Static"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(5, 199)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(153, 20)
        Me.Label9.TabIndex = 727
        Me.Label9.Text = "Pitot Coeff."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(5, 223)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(153, 20)
        Me.Label10.TabIndex = 728
        Me.Label10.Text = "Meter dH@"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(5, 247)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(153, 20)
        Me.Label11.TabIndex = 729
        Me.Label11.Text = "Meter Temp."
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(5, 345)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(153, 20)
        Me.Label14.TabIndex = 737
        Me.Label14.Text = "Avg. Sq.Rt. Delta_P"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(5, 321)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(153, 20)
        Me.Label15.TabIndex = 736
        Me.Label15.Text = "Average Delta_P"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 297)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(153, 20)
        Me.Label16.TabIndex = 735
        Me.Label16.Text = "Delta_P(i)"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Sqr_Delta_P_Avg_NATIVE
        '
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.Enabled = False
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.Location = New System.Drawing.Point(176, 342)
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.Name = "TextBox_Sqr_Delta_P_Avg_NATIVE"
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.TabIndex = 734
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.Text = "7.1274"
        Me.TextBox_Sqr_Delta_P_Avg_NATIVE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Delta_P_Avg
        '
        Me.TextBox_Delta_P_Avg.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_Delta_P_Avg.Enabled = False
        Me.TextBox_Delta_P_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Delta_P_Avg.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Delta_P_Avg.Location = New System.Drawing.Point(176, 318)
        Me.TextBox_Delta_P_Avg.Name = "TextBox_Delta_P_Avg"
        Me.TextBox_Delta_P_Avg.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Delta_P_Avg.TabIndex = 733
        Me.TextBox_Delta_P_Avg.Text = "50.8"
        Me.TextBox_Delta_P_Avg.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Delta_P_1
        '
        Me.TextBox_Delta_P_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_Delta_P_1.Enabled = False
        Me.TextBox_Delta_P_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Delta_P_1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Delta_P_1.Location = New System.Drawing.Point(176, 294)
        Me.TextBox_Delta_P_1.Name = "TextBox_Delta_P_1"
        Me.TextBox_Delta_P_1.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Delta_P_1.TabIndex = 732
        Me.TextBox_Delta_P_1.Text = "50.8"
        Me.TextBox_Delta_P_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Unit_Avg_Delta_P
        '
        Me.Label_Unit_Avg_Delta_P.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Avg_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Avg_Delta_P.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Avg_Delta_P.Location = New System.Drawing.Point(260, 321)
        Me.Label_Unit_Avg_Delta_P.Name = "Label_Unit_Avg_Delta_P"
        Me.Label_Unit_Avg_Delta_P.Size = New System.Drawing.Size(87, 20)
        Me.Label_Unit_Avg_Delta_P.TabIndex = 749
        Me.Label_Unit_Avg_Delta_P.Text = "mmH2O"
        Me.Label_Unit_Avg_Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Delta_P_1st
        '
        Me.Label_Unit_Delta_P_1st.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Delta_P_1st.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Delta_P_1st.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Delta_P_1st.Location = New System.Drawing.Point(260, 297)
        Me.Label_Unit_Delta_P_1st.Name = "Label_Unit_Delta_P_1st"
        Me.Label_Unit_Delta_P_1st.Size = New System.Drawing.Size(70, 20)
        Me.Label_Unit_Delta_P_1st.TabIndex = 748
        Me.Label_Unit_Delta_P_1st.Text = "mmH2O"
        Me.Label_Unit_Delta_P_1st.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Avg_Stack_Temp
        '
        Me.Label_Unit_Avg_Stack_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Avg_Stack_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Avg_Stack_Temp.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Avg_Stack_Temp.Location = New System.Drawing.Point(257, 272)
        Me.Label_Unit_Avg_Stack_Temp.Name = "Label_Unit_Avg_Stack_Temp"
        Me.Label_Unit_Avg_Stack_Temp.Size = New System.Drawing.Size(35, 20)
        Me.Label_Unit_Avg_Stack_Temp.TabIndex = 747
        Me.Label_Unit_Avg_Stack_Temp.Text = "°C"
        Me.Label_Unit_Avg_Stack_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Meter_Temp
        '
        Me.Label_Unit_Meter_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Meter_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Meter_Temp.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Meter_Temp.Location = New System.Drawing.Point(257, 247)
        Me.Label_Unit_Meter_Temp.Name = "Label_Unit_Meter_Temp"
        Me.Label_Unit_Meter_Temp.Size = New System.Drawing.Size(39, 20)
        Me.Label_Unit_Meter_Temp.TabIndex = 746
        Me.Label_Unit_Meter_Temp.Text = "°C"
        Me.Label_Unit_Meter_Temp.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Delta_H_Abs
        '
        Me.Label_Unit_Delta_H_Abs.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Delta_H_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Delta_H_Abs.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Delta_H_Abs.Location = New System.Drawing.Point(260, 223)
        Me.Label_Unit_Delta_H_Abs.Name = "Label_Unit_Delta_H_Abs"
        Me.Label_Unit_Delta_H_Abs.Size = New System.Drawing.Size(87, 20)
        Me.Label_Unit_Delta_H_Abs.TabIndex = 745
        Me.Label_Unit_Delta_H_Abs.Text = "mmH2O"
        Me.Label_Unit_Delta_H_Abs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(259, 199)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(113, 20)
        Me.Label23.TabIndex = 744
        Me.Label23.Text = "Dimensionless"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Pg_Static
        '
        Me.Label_Unit_Pg_Static.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Pg_Static.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Pg_Static.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Pg_Static.Location = New System.Drawing.Point(260, 174)
        Me.Label_Unit_Pg_Static.Name = "Label_Unit_Pg_Static"
        Me.Label_Unit_Pg_Static.Size = New System.Drawing.Size(87, 20)
        Me.Label_Unit_Pg_Static.TabIndex = 743
        Me.Label_Unit_Pg_Static.Text = "mmH2O"
        Me.Label_Unit_Pg_Static.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Pbar
        '
        Me.Label_Unit_Pbar.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Pbar.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Pbar.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Pbar.Location = New System.Drawing.Point(260, 149)
        Me.Label_Unit_Pbar.Name = "Label_Unit_Pbar"
        Me.Label_Unit_Pbar.Size = New System.Drawing.Size(87, 20)
        Me.Label_Unit_Pbar.TabIndex = 742
        Me.Label_Unit_Pbar.Text = "mmHg"
        Me.Label_Unit_Pbar.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(260, 99)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(97, 20)
        Me.Label26.TabIndex = 741
        Me.Label26.Text = "Moisture %"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(260, 74)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(87, 20)
        Me.Label27.TabIndex = 740
        Me.Label27.Text = "%"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(260, 49)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(87, 20)
        Me.Label28.TabIndex = 739
        Me.Label28.Text = "%"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TS_Abs
        '
        Me.TextBox_TS_Abs.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_TS_Abs.Enabled = False
        Me.TextBox_TS_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TS_Abs.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TS_Abs.Location = New System.Drawing.Point(294, 269)
        Me.TextBox_TS_Abs.Name = "TextBox_TS_Abs"
        Me.TextBox_TS_Abs.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_TS_Abs.TabIndex = 751
        Me.TextBox_TS_Abs.Text = "999.3"
        Me.TextBox_TS_Abs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Unit_Avg_Stack_Temp_Abs0
        '
        Me.Label_Unit_Avg_Stack_Temp_Abs0.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Avg_Stack_Temp_Abs0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Avg_Stack_Temp_Abs0.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Avg_Stack_Temp_Abs0.Location = New System.Drawing.Point(350, 276)
        Me.Label_Unit_Avg_Stack_Temp_Abs0.Name = "Label_Unit_Avg_Stack_Temp_Abs0"
        Me.Label_Unit_Avg_Stack_Temp_Abs0.Size = New System.Drawing.Size(27, 20)
        Me.Label_Unit_Avg_Stack_Temp_Abs0.TabIndex = 752
        Me.Label_Unit_Avg_Stack_Temp_Abs0.Text = "°K"
        Me.Label_Unit_Avg_Stack_Temp_Abs0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label_Not_Avg)
        Me.Panel1.Controls.Add(Me.Label_Not_Avg2)
        Me.Panel1.Controls.Add(Me.Button_Debug_Fill_In_Values)
        Me.Panel1.Controls.Add(Me.Label_Not_Average)
        Me.Panel1.Controls.Add(Me.CheckBox_Meter_Temp_Live)
        Me.Panel1.Controls.Add(Me.CheckBox_Stack_Temp_Live)
        Me.Panel1.Controls.Add(Me.CheckBox_Delta_P_Live)
        Me.Panel1.Controls.Add(Me.CheckBox_Pbar_Live)
        Me.Panel1.Controls.Add(Me.Label65)
        Me.Panel1.Controls.Add(Me.Button_Debug_English)
        Me.Panel1.Controls.Add(Me.Label_Bws)
        Me.Panel1.Controls.Add(Me.TextBox_TS_)
        Me.Panel1.Controls.Add(Me.TextBox_TM_)
        Me.Panel1.Controls.Add(Me.TextBox_Sqr_Delta_P_Avg_NATIVE)
        Me.Panel1.Controls.Add(Me.TextBox_Delta_P_Avg)
        Me.Panel1.Controls.Add(Me.TextBox_Delta_P_1)
        Me.Panel1.Controls.Add(Me.TextBox_CO2)
        Me.Panel1.Controls.Add(Me.TextBox_Moisture_Content)
        Me.Panel1.Controls.Add(Me.TextBox_P_Bar)
        Me.Panel1.Controls.Add(Me.TextBox_DGM_Del_H_Abs)
        Me.Panel1.Controls.Add(Me.TextBox_Cp)
        Me.Panel1.Controls.Add(Me.TextBox_Pg_Static)
        Me.Panel1.Controls.Add(Me.TextBox_O2)
        Me.Panel1.Controls.Add(Me.Label_Unit_Avg_Meter_Temp_Abs0)
        Me.Panel1.Controls.Add(Me.TextBox_TM_Abs)
        Me.Panel1.Controls.Add(Me.Button_Use_Current_Pbar)
        Me.Panel1.Controls.Add(Me.Button_Use_Current_Delta_H_Abs)
        Me.Panel1.Controls.Add(Me.Label_Auto_Fillin)
        Me.Panel1.Controls.Add(Me.Label_Point1)
        Me.Panel1.Controls.Add(Me.TextBox_TS_Abs)
        Me.Panel1.Controls.Add(Me.Label_Unit_Avg_Stack_Temp_Abs0)
        Me.Panel1.Controls.Add(Me.Label_Unit_Avg_Delta_P)
        Me.Panel1.Controls.Add(Me.Label_Unit_Delta_P_1st)
        Me.Panel1.Controls.Add(Me.Label_Unit_Avg_Stack_Temp)
        Me.Panel1.Controls.Add(Me.Label_Unit_Meter_Temp)
        Me.Panel1.Controls.Add(Me.Label_Unit_Delta_H_Abs)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.Label_Unit_Pg_Static)
        Me.Panel1.Controls.Add(Me.Label_Unit_Pbar)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(-1, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(408, 418)
        Me.Panel1.TabIndex = 753
        '
        'Label_Not_Avg
        '
        Me.Label_Not_Avg.BackColor = System.Drawing.Color.Transparent
        Me.Label_Not_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Not_Avg.Location = New System.Drawing.Point(19, 272)
        Me.Label_Not_Avg.Name = "Label_Not_Avg"
        Me.Label_Not_Avg.Size = New System.Drawing.Size(49, 20)
        Me.Label_Not_Avg.TabIndex = 824
        Me.Label_Not_Avg.Text = "Avg."
        Me.Label_Not_Avg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Not_Avg2
        '
        Me.Label_Not_Avg2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Not_Avg2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Not_Avg2.Location = New System.Drawing.Point(6, 344)
        Me.Label_Not_Avg2.Name = "Label_Not_Avg2"
        Me.Label_Not_Avg2.Size = New System.Drawing.Size(49, 20)
        Me.Label_Not_Avg2.TabIndex = 823
        Me.Label_Not_Avg2.Text = "Avg."
        Me.Label_Not_Avg2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Debug_Fill_In_Values
        '
        Me.Button_Debug_Fill_In_Values.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug_Fill_In_Values.Location = New System.Drawing.Point(276, 379)
        Me.Button_Debug_Fill_In_Values.Name = "Button_Debug_Fill_In_Values"
        Me.Button_Debug_Fill_In_Values.Size = New System.Drawing.Size(120, 20)
        Me.Button_Debug_Fill_In_Values.TabIndex = 793
        Me.Button_Debug_Fill_In_Values.Text = "DEBUG: Fill in values"
        Me.Button_Debug_Fill_In_Values.UseVisualStyleBackColor = True
        Me.Button_Debug_Fill_In_Values.Visible = False
        '
        'Label_Not_Average
        '
        Me.Label_Not_Average.BackColor = System.Drawing.Color.Transparent
        Me.Label_Not_Average.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Strikeout, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Not_Average.Location = New System.Drawing.Point(35, 321)
        Me.Label_Not_Average.Name = "Label_Not_Average"
        Me.Label_Not_Average.Size = New System.Drawing.Size(65, 20)
        Me.Label_Not_Average.TabIndex = 822
        Me.Label_Not_Average.Text = "Average"
        Me.Label_Not_Average.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Meter_Temp_Live
        '
        Me.CheckBox_Meter_Temp_Live.AutoSize = True
        Me.CheckBox_Meter_Temp_Live.Location = New System.Drawing.Point(159, 251)
        Me.CheckBox_Meter_Temp_Live.Name = "CheckBox_Meter_Temp_Live"
        Me.CheckBox_Meter_Temp_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Meter_Temp_Live.TabIndex = 821
        Me.CheckBox_Meter_Temp_Live.UseVisualStyleBackColor = True
        '
        'CheckBox_Stack_Temp_Live
        '
        Me.CheckBox_Stack_Temp_Live.AutoSize = True
        Me.CheckBox_Stack_Temp_Live.Location = New System.Drawing.Point(159, 276)
        Me.CheckBox_Stack_Temp_Live.Name = "CheckBox_Stack_Temp_Live"
        Me.CheckBox_Stack_Temp_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Stack_Temp_Live.TabIndex = 820
        Me.CheckBox_Stack_Temp_Live.UseVisualStyleBackColor = True
        '
        'CheckBox_Delta_P_Live
        '
        Me.CheckBox_Delta_P_Live.AutoSize = True
        Me.CheckBox_Delta_P_Live.Location = New System.Drawing.Point(159, 302)
        Me.CheckBox_Delta_P_Live.Name = "CheckBox_Delta_P_Live"
        Me.CheckBox_Delta_P_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Delta_P_Live.TabIndex = 819
        Me.CheckBox_Delta_P_Live.UseVisualStyleBackColor = True
        '
        'CheckBox_Pbar_Live
        '
        Me.CheckBox_Pbar_Live.AutoSize = True
        Me.CheckBox_Pbar_Live.Location = New System.Drawing.Point(159, 154)
        Me.CheckBox_Pbar_Live.Name = "CheckBox_Pbar_Live"
        Me.CheckBox_Pbar_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Pbar_Live.TabIndex = 818
        Me.CheckBox_Pbar_Live.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.BackColor = System.Drawing.Color.Transparent
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(26, 125)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(132, 18)
        Me.Label65.TabIndex = 817
        Me.Label65.Text = "Bws = %Bws / 100"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Debug_English
        '
        Me.Button_Debug_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug_English.Location = New System.Drawing.Point(281, 348)
        Me.Button_Debug_English.Name = "Button_Debug_English"
        Me.Button_Debug_English.Size = New System.Drawing.Size(120, 20)
        Me.Button_Debug_English.TabIndex = 794
        Me.Button_Debug_English.Text = "DEBUG: English"
        Me.Button_Debug_English.UseVisualStyleBackColor = True
        Me.Button_Debug_English.Visible = False
        '
        'Label_Bws
        '
        Me.Label_Bws.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_Bws.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Bws.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bws.ForeColor = System.Drawing.Color.Blue
        Me.Label_Bws.Location = New System.Drawing.Point(176, 121)
        Me.Label_Bws.Name = "Label_Bws"
        Me.Label_Bws.Size = New System.Drawing.Size(82, 26)
        Me.Label_Bws.TabIndex = 816
        Me.Label_Bws.Text = "0"
        Me.Label_Bws.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Unit_Avg_Meter_Temp_Abs0
        '
        Me.Label_Unit_Avg_Meter_Temp_Abs0.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Avg_Meter_Temp_Abs0.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Avg_Meter_Temp_Abs0.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Avg_Meter_Temp_Abs0.Location = New System.Drawing.Point(350, 251)
        Me.Label_Unit_Avg_Meter_Temp_Abs0.Name = "Label_Unit_Avg_Meter_Temp_Abs0"
        Me.Label_Unit_Avg_Meter_Temp_Abs0.Size = New System.Drawing.Size(27, 20)
        Me.Label_Unit_Avg_Meter_Temp_Abs0.TabIndex = 812
        Me.Label_Unit_Avg_Meter_Temp_Abs0.Text = "°K"
        Me.Label_Unit_Avg_Meter_Temp_Abs0.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_TM_Abs
        '
        Me.TextBox_TM_Abs.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_TM_Abs.Enabled = False
        Me.TextBox_TM_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_Abs.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TM_Abs.Location = New System.Drawing.Point(294, 244)
        Me.TextBox_TM_Abs.Name = "TextBox_TM_Abs"
        Me.TextBox_TM_Abs.Size = New System.Drawing.Size(56, 26)
        Me.TextBox_TM_Abs.TabIndex = 811
        Me.TextBox_TM_Abs.Text = "999.3"
        Me.TextBox_TM_Abs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Use_Current_Pbar
        '
        Me.Button_Use_Current_Pbar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Use_Current_Pbar.Location = New System.Drawing.Point(322, 149)
        Me.Button_Use_Current_Pbar.Name = "Button_Use_Current_Pbar"
        Me.Button_Use_Current_Pbar.Size = New System.Drawing.Size(65, 20)
        Me.Button_Use_Current_Pbar.TabIndex = 810
        Me.Button_Use_Current_Pbar.Text = "<--Current"
        Me.Button_Use_Current_Pbar.UseVisualStyleBackColor = True
        '
        'Button_Use_Current_Delta_H_Abs
        '
        Me.Button_Use_Current_Delta_H_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Use_Current_Delta_H_Abs.Location = New System.Drawing.Point(322, 223)
        Me.Button_Use_Current_Delta_H_Abs.Name = "Button_Use_Current_Delta_H_Abs"
        Me.Button_Use_Current_Delta_H_Abs.Size = New System.Drawing.Size(65, 20)
        Me.Button_Use_Current_Delta_H_Abs.TabIndex = 809
        Me.Button_Use_Current_Delta_H_Abs.Text = "<--Current"
        Me.Button_Use_Current_Delta_H_Abs.UseVisualStyleBackColor = True
        '
        'Label_Auto_Fillin
        '
        Me.Label_Auto_Fillin.BackColor = System.Drawing.Color.Transparent
        Me.Label_Auto_Fillin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto_Fillin.Location = New System.Drawing.Point(24, 4)
        Me.Label_Auto_Fillin.Name = "Label_Auto_Fillin"
        Me.Label_Auto_Fillin.Size = New System.Drawing.Size(282, 20)
        Me.Label_Auto_Fillin.TabIndex = 790
        Me.Label_Auto_Fillin.Text = "A. Input Estimated Values:"
        Me.Label_Auto_Fillin.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Point1
        '
        Me.Label_Point1.AutoSize = True
        Me.Label_Point1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Point1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Point1.Location = New System.Drawing.Point(326, 302)
        Me.Label_Point1.Name = "Label_Point1"
        Me.Label_Point1.Size = New System.Drawing.Size(55, 13)
        Me.Label_Point1.TabIndex = 753
        Me.Label_Point1.Text = "Point #1"
        Me.Label_Point1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(319, 183)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 15)
        Me.Label30.TabIndex = 754
        Me.Label30.Text = "{using English Units}"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(364, 142)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(82, 20)
        Me.Label31.TabIndex = 755
        Me.Label31.Text = "micropoise"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Velocity
        '
        Me.Label_Unit_Velocity.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Velocity.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Velocity.Location = New System.Drawing.Point(364, 208)
        Me.Label_Unit_Velocity.Name = "Label_Unit_Velocity"
        Me.Label_Unit_Velocity.Size = New System.Drawing.Size(70, 20)
        Me.Label_Unit_Velocity.TabIndex = 756
        Me.Label_Unit_Velocity.Text = "m/s"
        Me.Label_Unit_Velocity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(25, 29)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(239, 17)
        Me.Label32.TabIndex = 759
        Me.Label32.Text = "Md, Molecular Weight, dry, g/g-mole."
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(25, 49)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(247, 13)
        Me.Label33.TabIndex = 760
        Me.Label33.Text = "Md = 0.44(%CO2) + 0.32(%O2) + 0.28(%N2 + %CO)"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(7, 29)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 17)
        Me.Label34.TabIndex = 761
        Me.Label34.Text = "1."
        '
        'TextBox_Md_Dry
        '
        Me.TextBox_Md_Dry.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Md_Dry.Enabled = False
        Me.TextBox_Md_Dry.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Md_Dry.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Md_Dry.Location = New System.Drawing.Point(281, 22)
        Me.TextBox_Md_Dry.Name = "TextBox_Md_Dry"
        Me.TextBox_Md_Dry.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Md_Dry.TabIndex = 762
        Me.TextBox_Md_Dry.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Md_Wet
        '
        Me.TextBox_Md_Wet.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Md_Wet.Enabled = False
        Me.TextBox_Md_Wet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Md_Wet.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Md_Wet.Location = New System.Drawing.Point(281, 62)
        Me.TextBox_Md_Wet.Name = "TextBox_Md_Wet"
        Me.TextBox_Md_Wet.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Md_Wet.TabIndex = 766
        Me.TextBox_Md_Wet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(7, 69)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(20, 17)
        Me.Label35.TabIndex = 765
        Me.Label35.Text = "2."
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(25, 89)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(179, 13)
        Me.Label36.TabIndex = 764
        Me.Label36.Text = "Mw = [Md x (1 - Bws)] + (0.18 x Bws)"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(25, 69)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(241, 17)
        Me.Label37.TabIndex = 763
        Me.Label37.Text = "Mw, Molecular Weight, wet, g/g-mole."
        '
        'TextBox_Viscosity
        '
        Me.TextBox_Viscosity.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Viscosity.Enabled = False
        Me.TextBox_Viscosity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Viscosity.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Viscosity.Location = New System.Drawing.Point(281, 141)
        Me.TextBox_Viscosity.Name = "TextBox_Viscosity"
        Me.TextBox_Viscosity.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Viscosity.TabIndex = 774
        Me.TextBox_Viscosity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(7, 148)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 17)
        Me.Label38.TabIndex = 773
        Me.Label38.Text = "4."
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(25, 168)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(396, 13)
        Me.Label39.TabIndex = 772
        Me.Label39.Text = "µs = -150.3162 + 13.4622*Ts^0.5 + 3.86153E6*Ts^-2 + 0.591123*(%O2,wet/100) "
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(25, 148)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(239, 17)
        Me.Label40.TabIndex = 771
        Me.Label40.Text = "µs = Stack Gas Viscosity, micropoise"
        '
        'TextBox_Abs_Stack_Pressure
        '
        Me.TextBox_Abs_Stack_Pressure.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Abs_Stack_Pressure.Enabled = False
        Me.TextBox_Abs_Stack_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_Stack_Pressure.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Abs_Stack_Pressure.Location = New System.Drawing.Point(281, 103)
        Me.TextBox_Abs_Stack_Pressure.Name = "TextBox_Abs_Stack_Pressure"
        Me.TextBox_Abs_Stack_Pressure.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Abs_Stack_Pressure.TabIndex = 770
        Me.TextBox_Abs_Stack_Pressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(7, 110)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(20, 17)
        Me.Label41.TabIndex = 769
        Me.Label41.Text = "3."
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(25, 130)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(116, 13)
        Me.Label42.TabIndex = 768
        Me.Label42.Text = "Ps = Pbar + (Pg / 13.6)"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(25, 110)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(239, 17)
        Me.Label43.TabIndex = 767
        Me.Label43.Text = "Ps, Absolute Stack Pressure, mmHg."
        '
        'TextBox_Velocity
        '
        Me.TextBox_Velocity.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Velocity.Enabled = False
        Me.TextBox_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Velocity.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Velocity.Location = New System.Drawing.Point(283, 208)
        Me.TextBox_Velocity.Name = "TextBox_Velocity"
        Me.TextBox_Velocity.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Velocity.TabIndex = 779
        Me.TextBox_Velocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(7, 215)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(20, 17)
        Me.Label44.TabIndex = 778
        Me.Label44.Text = "5."
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(25, 235)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(249, 13)
        Me.Label45.TabIndex = 777
        Me.Label45.Text = "Vs = 85.486 x Cp x Avg. dPs x [Ts / (Mw x Ps)]^0.5"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(25, 215)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(157, 17)
        Me.Label46.TabIndex = 776
        Me.Label46.Text = "Vs, Gas Velocity, ft/sec."
        '
        'Label_Unit_Ps
        '
        Me.Label_Unit_Ps.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Ps.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Ps.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Ps.Location = New System.Drawing.Point(364, 104)
        Me.Label_Unit_Ps.Name = "Label_Unit_Ps"
        Me.Label_Unit_Ps.Size = New System.Drawing.Size(82, 20)
        Me.Label_Unit_Ps.TabIndex = 780
        Me.Label_Unit_Ps.Text = "mmHg "
        Me.Label_Unit_Ps.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Mw
        '
        Me.Label_Unit_Mw.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Mw.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Mw.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Mw.Location = New System.Drawing.Point(364, 63)
        Me.Label_Unit_Mw.Name = "Label_Unit_Mw"
        Me.Label_Unit_Mw.Size = New System.Drawing.Size(82, 20)
        Me.Label_Unit_Mw.TabIndex = 781
        Me.Label_Unit_Mw.Text = "g/g-mole"
        Me.Label_Unit_Mw.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Md
        '
        Me.Label_Unit_Md.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Md.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Md.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Md.Location = New System.Drawing.Point(364, 23)
        Me.Label_Unit_Md.Name = "Label_Unit_Md"
        Me.Label_Unit_Md.Size = New System.Drawing.Size(82, 20)
        Me.Label_Unit_Md.TabIndex = 782
        Me.Label_Unit_Md.Text = "lb/lb-mole"
        Me.Label_Unit_Md.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(7, 255)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 17)
        Me.Label12.TabIndex = 787
        Me.Label12.Text = "6."
        '
        'Label_Qs_
        '
        Me.Label_Qs_.AutoSize = True
        Me.Label_Qs_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qs_.Location = New System.Drawing.Point(23, 366)
        Me.Label_Qs_.Name = "Label_Qs_"
        Me.Label_Qs_.Size = New System.Drawing.Size(317, 13)
        Me.Label_Qs_.TabIndex = 786
        Me.Label_Qs_.Text = "Qs = 0.07296 x µs x [Ts / (Mw x Ps)]^0.2949 * ( 1/ D50T)^1.4102"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(23, 255)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(316, 17)
        Me.Label50.TabIndex = 785
        Me.Label50.Text = "Qs, Gas Flow Rate in Cyclone Separator, ft3/min."
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label51.Location = New System.Drawing.Point(345, 255)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(120, 15)
        Me.Label51.TabIndex = 784
        Me.Label51.Text = "{using English Units}"
        '
        'Label_Unit_Qs_1
        '
        Me.Label_Unit_Qs_1.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Qs_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Qs_1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Qs_1.Location = New System.Drawing.Point(273, 451)
        Me.Label_Unit_Qs_1.Name = "Label_Unit_Qs_1"
        Me.Label_Unit_Qs_1.Size = New System.Drawing.Size(70, 20)
        Me.Label_Unit_Qs_1.TabIndex = 783
        Me.Label_Unit_Qs_1.Text = "m3/min"
        Me.Label_Unit_Qs_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.Controls.Add(Me.Label_Qs_LPM)
        Me.Panel2.Controls.Add(Me.Label_Qs_m3)
        Me.Panel2.Controls.Add(Me.Label60)
        Me.Panel2.Controls.Add(Me.Label59)
        Me.Panel2.Controls.Add(Me.Label58)
        Me.Panel2.Controls.Add(Me.Label57)
        Me.Panel2.Controls.Add(Me.Label56)
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label52)
        Me.Panel2.Controls.Add(Me.TextBox_Velocity)
        Me.Panel2.Controls.Add(Me.Label_Unit_Velocity)
        Me.Panel2.Controls.Add(Me.Label49)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label_Unit_Qs_or)
        Me.Panel2.Controls.Add(Me.Label_Qs_Used)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Label_Qiv_2)
        Me.Panel2.Controls.Add(Me.Label_Qiv_1)
        Me.Panel2.Controls.Add(Me.Label_Nre)
        Me.Panel2.Controls.Add(Me.Label_Qs)
        Me.Panel2.Controls.Add(Me.Label_D50T)
        Me.Panel2.Controls.Add(Me.Label_D50LL)
        Me.Panel2.Controls.Add(Me.Label_Cunningham)
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label29)
        Me.Panel2.Controls.Add(Me.Label_Qiv_2_)
        Me.Panel2.Controls.Add(Me.Label_Qiv_1_)
        Me.Panel2.Controls.Add(Me.Label_Reynolds_Number_)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Label_Unit_Qs_2)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label_Qs_)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Label51)
        Me.Panel2.Controls.Add(Me.Label_Unit_Qs_1)
        Me.Panel2.Controls.Add(Me.TextBox_Md_Dry)
        Me.Panel2.Controls.Add(Me.Label_Unit_Md)
        Me.Panel2.Controls.Add(Me.TextBox_Md_Wet)
        Me.Panel2.Controls.Add(Me.TextBox_Abs_Stack_Pressure)
        Me.Panel2.Controls.Add(Me.Label_Unit_Mw)
        Me.Panel2.Controls.Add(Me.Label_Unit_Ps)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.TextBox_Viscosity)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label40)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label43)
        Me.Panel2.Controls.Add(Me.Label36)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label33)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label30)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.Label34)
        Me.Panel2.Location = New System.Drawing.Point(406, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(532, 480)
        Me.Panel2.TabIndex = 789
        '
        'Label_Qs_LPM
        '
        Me.Label_Qs_LPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Qs_LPM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Qs_LPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qs_LPM.ForeColor = System.Drawing.Color.Blue
        Me.Label_Qs_LPM.Location = New System.Drawing.Point(360, 449)
        Me.Label_Qs_LPM.Name = "Label_Qs_LPM"
        Me.Label_Qs_LPM.Size = New System.Drawing.Size(82, 26)
        Me.Label_Qs_LPM.TabIndex = 820
        Me.Label_Qs_LPM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Qs_m3
        '
        Me.Label_Qs_m3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Qs_m3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Qs_m3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qs_m3.ForeColor = System.Drawing.Color.Blue
        Me.Label_Qs_m3.Location = New System.Drawing.Point(179, 449)
        Me.Label_Qs_m3.Name = "Label_Qs_m3"
        Me.Label_Qs_m3.Size = New System.Drawing.Size(93, 26)
        Me.Label_Qs_m3.TabIndex = 819
        Me.Label_Qs_m3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label60.Location = New System.Drawing.Point(394, 435)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(40, 13)
        Me.Label60.TabIndex = 828
        Me.Label60.Text = "{Eq. 9}"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.BackColor = System.Drawing.Color.Transparent
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(394, 392)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(40, 13)
        Me.Label59.TabIndex = 827
        Me.Label59.Text = "{Eq. 8}"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(339, 386)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(46, 13)
        Me.Label58.TabIndex = 826
        Me.Label58.Text = "{Eq. 10}"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.BackColor = System.Drawing.Color.Transparent
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(339, 366)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(40, 13)
        Me.Label57.TabIndex = 825
        Me.Label57.Text = "{Eq. 7}"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label56.Location = New System.Drawing.Point(272, 342)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(40, 13)
        Me.Label56.TabIndex = 824
        Me.Label56.Text = "{Eq. 6}"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(272, 324)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(40, 13)
        Me.Label55.TabIndex = 823
        Me.Label55.Text = "{Eq. 5}"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(391, 292)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(40, 13)
        Me.Label52.TabIndex = 822
        Me.Label52.Text = "{Eq. 4}"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label49.Location = New System.Drawing.Point(272, 234)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(46, 13)
        Me.Label49.TabIndex = 821
        Me.Label49.Text = "{Eq. 13}"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label48.Location = New System.Drawing.Point(272, 186)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(40, 13)
        Me.Label48.TabIndex = 820
        Me.Label48.Text = "{Eq. 3}"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(273, 89)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(40, 13)
        Me.Label47.TabIndex = 819
        Me.Label47.Text = "{Eq. 2}"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(272, 49)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(40, 13)
        Me.Label25.TabIndex = 818
        Me.Label25.Text = "{Eq. 1}"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 452)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 18)
        Me.Label13.TabIndex = 817
        Me.Label13.Text = "Qs ="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(121, 452)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(52, 18)
        Me.Label22.TabIndex = 816
        Me.Label22.Text = "ft3/min"
        '
        'Label_Unit_Qs_or
        '
        Me.Label_Unit_Qs_or.AutoSize = True
        Me.Label_Unit_Qs_or.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Qs_or.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Qs_or.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Qs_or.Location = New System.Drawing.Point(335, 452)
        Me.Label_Unit_Qs_or.Name = "Label_Unit_Qs_or"
        Me.Label_Unit_Qs_or.Size = New System.Drawing.Size(22, 18)
        Me.Label_Unit_Qs_or.TabIndex = 792
        Me.Label_Unit_Qs_or.Text = "or"
        Me.Label_Unit_Qs_or.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Qs_Used
        '
        Me.Label_Qs_Used.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qs_Used.ForeColor = System.Drawing.Color.Black
        Me.Label_Qs_Used.Location = New System.Drawing.Point(56, 451)
        Me.Label_Qs_Used.Name = "Label_Qs_Used"
        Me.Label_Qs_Used.Size = New System.Drawing.Size(67, 20)
        Me.Label_Qs_Used.TabIndex = 815
        Me.Label_Qs_Used.Text = "0.999"
        Me.Label_Qs_Used.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.RadioButton_PM25)
        Me.Panel4.Controls.Add(Me.RadioButton_PM10)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(52, 275)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(255, 24)
        Me.Panel4.TabIndex = 814
        '
        'RadioButton_PM25
        '
        Me.RadioButton_PM25.AutoSize = True
        Me.RadioButton_PM25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_PM25.ForeColor = System.Drawing.Color.Green
        Me.RadioButton_PM25.Location = New System.Drawing.Point(166, 2)
        Me.RadioButton_PM25.Name = "RadioButton_PM25"
        Me.RadioButton_PM25.Size = New System.Drawing.Size(78, 17)
        Me.RadioButton_PM25.TabIndex = 805
        Me.RadioButton_PM25.Text = "PM2.5 only"
        Me.RadioButton_PM25.UseVisualStyleBackColor = True
        '
        'RadioButton_PM10
        '
        Me.RadioButton_PM10.AutoSize = True
        Me.RadioButton_PM10.Checked = True
        Me.RadioButton_PM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_PM10.ForeColor = System.Drawing.Color.Green
        Me.RadioButton_PM10.Location = New System.Drawing.Point(13, 2)
        Me.RadioButton_PM10.Name = "RadioButton_PM10"
        Me.RadioButton_PM10.Size = New System.Drawing.Size(145, 17)
        Me.RadioButton_PM10.TabIndex = 804
        Me.RadioButton_PM10.TabStop = True
        Me.RadioButton_PM10.Text = "PM10 or (PM10 + PM2.5)"
        Me.RadioButton_PM10.UseVisualStyleBackColor = True
        '
        'Label_Qiv_2
        '
        Me.Label_Qiv_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qiv_2.Location = New System.Drawing.Point(455, 423)
        Me.Label_Qiv_2.Name = "Label_Qiv_2"
        Me.Label_Qiv_2.Size = New System.Drawing.Size(64, 13)
        Me.Label_Qiv_2.TabIndex = 813
        Me.Label_Qiv_2.Text = "."
        Me.Label_Qiv_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Qiv_1
        '
        Me.Label_Qiv_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qiv_1.Location = New System.Drawing.Point(455, 405)
        Me.Label_Qiv_1.Name = "Label_Qiv_1"
        Me.Label_Qiv_1.Size = New System.Drawing.Size(64, 13)
        Me.Label_Qiv_1.TabIndex = 812
        Me.Label_Qiv_1.Text = "."
        Me.Label_Qiv_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Nre
        '
        Me.Label_Nre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nre.Location = New System.Drawing.Point(455, 386)
        Me.Label_Nre.Name = "Label_Nre"
        Me.Label_Nre.Size = New System.Drawing.Size(64, 13)
        Me.Label_Nre.TabIndex = 811
        Me.Label_Nre.Text = "."
        Me.Label_Nre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Qs
        '
        Me.Label_Qs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qs.Location = New System.Drawing.Point(455, 366)
        Me.Label_Qs.Name = "Label_Qs"
        Me.Label_Qs.Size = New System.Drawing.Size(64, 13)
        Me.Label_Qs.TabIndex = 810
        Me.Label_Qs.Text = "."
        Me.Label_Qs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D50T
        '
        Me.Label_D50T.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D50T.Location = New System.Drawing.Point(455, 342)
        Me.Label_D50T.Name = "Label_D50T"
        Me.Label_D50T.Size = New System.Drawing.Size(64, 13)
        Me.Label_D50T.TabIndex = 809
        Me.Label_D50T.Text = "."
        Me.Label_D50T.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D50LL
        '
        Me.Label_D50LL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D50LL.Location = New System.Drawing.Point(455, 324)
        Me.Label_D50LL.Name = "Label_D50LL"
        Me.Label_D50LL.Size = New System.Drawing.Size(64, 13)
        Me.Label_D50LL.TabIndex = 808
        Me.Label_D50LL.Text = "."
        Me.Label_D50LL.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Cunningham
        '
        Me.Label_Cunningham.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cunningham.Location = New System.Drawing.Point(455, 305)
        Me.Label_Cunningham.Name = "Label_Cunningham"
        Me.Label_Cunningham.Size = New System.Drawing.Size(64, 13)
        Me.Label_Cunningham.TabIndex = 807
        Me.Label_Cunningham.Text = "."
        Me.Label_Cunningham.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(319, 232)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 15)
        Me.Label19.TabIndex = 806
        Me.Label19.Text = "{using English Units}"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(212, 305)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(218, 13)
        Me.Label29.TabIndex = 803
        Me.Label29.Text = "C = 1 + 0.0057193 (µs/Ps/D50)(Ts/Mw)^0.5"
        '
        'Label_Qiv_2_
        '
        Me.Label_Qiv_2_.AutoSize = True
        Me.Label_Qiv_2_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qiv_2_.Location = New System.Drawing.Point(22, 423)
        Me.Label_Qiv_2_.Name = "Label_Qiv_2_"
        Me.Label_Qiv_2_.Size = New System.Drawing.Size(408, 13)
        Me.Label_Qiv_2_.TabIndex = 802
        Me.Label_Qiv_2_.Text = "Qiv (for Nre>=3,162) = 7.657E-3*(µs/C^0.6205)(Ps*Mw/Ts)^-0.3795 * (1/D50)^1.241"
        '
        'Label_Qiv_1_
        '
        Me.Label_Qiv_1_.AutoSize = True
        Me.Label_Qiv_1_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qiv_1_.Location = New System.Drawing.Point(22, 405)
        Me.Label_Qiv_1_.Name = "Label_Qiv_1_"
        Me.Label_Qiv_1_.Size = New System.Drawing.Size(414, 13)
        Me.Label_Qiv_1_.TabIndex = 801
        Me.Label_Qiv_1_.Text = "Qiv (for Nre<3,162) = 6.0639E-3*(µs/C^0.4242)(Ps*Mw/Ts)^-0.5759 * (1/D50)^0.8481"
        '
        'Label_Reynolds_Number_
        '
        Me.Label_Reynolds_Number_.AutoSize = True
        Me.Label_Reynolds_Number_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Reynolds_Number_.Location = New System.Drawing.Point(30, 386)
        Me.Label_Reynolds_Number_.Name = "Label_Reynolds_Number_"
        Me.Label_Reynolds_Number_.Size = New System.Drawing.Size(258, 13)
        Me.Label_Reynolds_Number_.TabIndex = 800
        Me.Label_Reynolds_Number_.Text = "Reynolds Number Nre = 8.64E5 * (Ps*Mw/Ts)(Qs/µs)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(29, 324)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(239, 13)
        Me.Label21.TabIndex = 799
        Me.Label21.Text = "D50LL = 9.507 * C^0.3007 * (Mw*Ps/Ts)^0.1993"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(30, 342)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(125, 13)
        Me.Label18.TabIndex = 798
        Me.Label18.Text = "D50T = (11 + D50LL) / 2"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(29, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(186, 13)
        Me.Label20.TabIndex = 797
        Me.Label20.Text = "Cunningham Corrector (for D50 = 2.5):"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(40, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(189, 13)
        Me.Label6.TabIndex = 794
        Me.Label6.Text = "Where: %O2,wet = (1 - Bws) * %O2,dry"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(59, 185)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 13)
        Me.Label1.TabIndex = 793
        Me.Label1.Text = " - 91.9723(Bws) + 1.51761E-5*Bws*Ts^2"
        '
        'Label_Unit_Qs_2
        '
        Me.Label_Unit_Qs_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Qs_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Qs_2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Qs_2.Location = New System.Drawing.Point(443, 451)
        Me.Label_Unit_Qs_2.Name = "Label_Unit_Qs_2"
        Me.Label_Unit_Qs_2.Size = New System.Drawing.Size(70, 20)
        Me.Label_Unit_Qs_2.TabIndex = 791
        Me.Label_Unit_Qs_2.Text = "liters/min"
        Me.Label_Unit_Qs_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(15, 4)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(261, 20)
        Me.Label53.TabIndex = 789
        Me.Label53.Text = "B. Calculated Values:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.Controls.Add(Me.Label_Manual_Units)
        Me.Panel3.Controls.Add(Me.Label_Manual_Target_Del_H)
        Me.Panel3.Controls.Add(Me.CheckBox_Manual_Del_H_Target)
        Me.Panel3.Controls.Add(Me.Label_Delta_H_Target)
        Me.Panel3.Controls.Add(Me.Label66)
        Me.Panel3.Controls.Add(Me.TextBox_Delta_H_Target_inH2O)
        Me.Panel3.Controls.Add(Me.Label64)
        Me.Panel3.Controls.Add(Me.Label_Eq11)
        Me.Panel3.Controls.Add(Me.Label_Uint_Delta_H_Target)
        Me.Panel3.Controls.Add(Me.Label63)
        Me.Panel3.Controls.Add(Me.Label61)
        Me.Panel3.Controls.Add(Me.Label54)
        Me.Panel3.Location = New System.Drawing.Point(-1, 480)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(704, 77)
        Me.Panel3.TabIndex = 790
        '
        'Label_Manual_Units
        '
        Me.Label_Manual_Units.BackColor = System.Drawing.Color.Transparent
        Me.Label_Manual_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Manual_Units.ForeColor = System.Drawing.Color.Blue
        Me.Label_Manual_Units.Location = New System.Drawing.Point(597, 6)
        Me.Label_Manual_Units.Name = "Label_Manual_Units"
        Me.Label_Manual_Units.Size = New System.Drawing.Size(84, 20)
        Me.Label_Manual_Units.TabIndex = 823
        Me.Label_Manual_Units.Text = "mmH2O"
        Me.Label_Manual_Units.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Manual_Units.Visible = False
        '
        'Label_Manual_Target_Del_H
        '
        Me.Label_Manual_Target_Del_H.BackColor = System.Drawing.Color.White
        Me.Label_Manual_Target_Del_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Manual_Target_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Manual_Target_Del_H.ForeColor = System.Drawing.Color.Blue
        Me.Label_Manual_Target_Del_H.Location = New System.Drawing.Point(532, 3)
        Me.Label_Manual_Target_Del_H.Name = "Label_Manual_Target_Del_H"
        Me.Label_Manual_Target_Del_H.Size = New System.Drawing.Size(60, 26)
        Me.Label_Manual_Target_Del_H.TabIndex = 822
        Me.Label_Manual_Target_Del_H.Text = "1234"
        Me.Label_Manual_Target_Del_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Manual_Target_Del_H.Visible = False
        '
        'CheckBox_Manual_Del_H_Target
        '
        Me.CheckBox_Manual_Del_H_Target.AutoSize = True
        Me.CheckBox_Manual_Del_H_Target.Location = New System.Drawing.Point(411, 8)
        Me.CheckBox_Manual_Del_H_Target.Name = "CheckBox_Manual_Del_H_Target"
        Me.CheckBox_Manual_Del_H_Target.Size = New System.Drawing.Size(125, 17)
        Me.CheckBox_Manual_Del_H_Target.TabIndex = 821
        Me.CheckBox_Manual_Del_H_Target.Text = "Manual Del-H Target"
        Me.CheckBox_Manual_Del_H_Target.UseVisualStyleBackColor = True
        Me.CheckBox_Manual_Del_H_Target.Visible = False
        '
        'Label_Delta_H_Target
        '
        Me.Label_Delta_H_Target.BackColor = System.Drawing.Color.White
        Me.Label_Delta_H_Target.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Delta_H_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Target.ForeColor = System.Drawing.Color.Blue
        Me.Label_Delta_H_Target.Location = New System.Drawing.Point(532, 41)
        Me.Label_Delta_H_Target.Name = "Label_Delta_H_Target"
        Me.Label_Delta_H_Target.Size = New System.Drawing.Size(60, 26)
        Me.Label_Delta_H_Target.TabIndex = 818
        Me.Label_Delta_H_Target.Text = "1234"
        Me.Label_Delta_H_Target.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(449, 46)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(50, 18)
        Me.Label66.TabIndex = 820
        Me.Label66.Text = "inH2O"
        '
        'TextBox_Delta_H_Target_inH2O
        '
        Me.TextBox_Delta_H_Target_inH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Delta_H_Target_inH2O.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Delta_H_Target_inH2O.Location = New System.Drawing.Point(384, 45)
        Me.TextBox_Delta_H_Target_inH2O.Name = "TextBox_Delta_H_Target_inH2O"
        Me.TextBox_Delta_H_Target_inH2O.Size = New System.Drawing.Size(67, 20)
        Me.TextBox_Delta_H_Target_inH2O.TabIndex = 819
        Me.TextBox_Delta_H_Target_inH2O.Text = "."
        Me.TextBox_Delta_H_Target_inH2O.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label64.Location = New System.Drawing.Point(400, 29)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(120, 15)
        Me.Label64.TabIndex = 818
        Me.Label64.Text = "{using English Units}"
        '
        'Label_Eq11
        '
        Me.Label_Eq11.AutoSize = True
        Me.Label_Eq11.BackColor = System.Drawing.Color.Transparent
        Me.Label_Eq11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Eq11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Eq11.Location = New System.Drawing.Point(359, 31)
        Me.Label_Eq11.Name = "Label_Eq11"
        Me.Label_Eq11.Size = New System.Drawing.Size(46, 13)
        Me.Label_Eq11.TabIndex = 817
        Me.Label_Eq11.Text = "{Eq. 11}"
        '
        'Label_Uint_Delta_H_Target
        '
        Me.Label_Uint_Delta_H_Target.BackColor = System.Drawing.Color.Transparent
        Me.Label_Uint_Delta_H_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Uint_Delta_H_Target.ForeColor = System.Drawing.Color.Blue
        Me.Label_Uint_Delta_H_Target.Location = New System.Drawing.Point(593, 43)
        Me.Label_Uint_Delta_H_Target.Name = "Label_Uint_Delta_H_Target"
        Me.Label_Uint_Delta_H_Target.Size = New System.Drawing.Size(84, 20)
        Me.Label_Uint_Delta_H_Target.TabIndex = 804
        Me.Label_Uint_Delta_H_Target.Text = "mmH2O"
        Me.Label_Uint_Delta_H_Target.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(23, 31)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(330, 13)
        Me.Label63.TabIndex = 801
        Me.Label63.Text = "dH = [Qs x (1 - Bws) x Ps / Ts ]^2 x [ 1.083 xTm x Md x dH@ / Pbar]"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(41, 47)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(342, 17)
        Me.Label61.TabIndex = 799
        Me.Label61.Text = "Calculation of Delta_H at average stack temperature:"
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(9, 5)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(387, 20)
        Me.Label54.TabIndex = 790
        Me.Label54.Text = "C. Calculate Delta_H at average stack Temp.:"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 333
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(845, 486)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 791
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Accept2
        '
        Me.Button_Accept2.Enabled = False
        Me.Button_Accept2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept2.Location = New System.Drawing.Point(845, 519)
        Me.Button_Accept2.Name = "Button_Accept2"
        Me.Button_Accept2.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept2.TabIndex = 792
        Me.Button_Accept2.Text = "Accept"
        Me.Button_Accept2.UseVisualStyleBackColor = True
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(9, 426)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(311, 27)
        Me.Label62.TabIndex = 799
        Me.Label62.Text = "NOTE: All equations references such as {Eq. x} came directly from EPA's document a" & _
            "t:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(18, 453)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(316, 17)
        Me.Label24.TabIndex = 818
        Me.Label24.Text = "http://www.epa.gov/ttn/emc/promgate/m-201a.pdf"
        '
        'Delta_H_Target_201a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(934, 552)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Accept2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(950, 591)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(950, 591)
        Me.Name = "Delta_H_Target_201a"
        Me.Text = "Delta_H_Target_201a"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
