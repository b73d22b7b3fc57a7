Partial Class Calibrations
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.CheckBox_Dis_From_Orifice = New System.Windows.Forms.CheckBox
        Me.Button_Exit = New System.Windows.Forms.Button
        Me.Button_Print_Screen = New System.Windows.Forms.Button
        Me.Panel_Enable = New System.Windows.Forms.Panel
        Me.Button_Save = New System.Windows.Forms.Button
        Me.Button_Restore_To_File = New System.Windows.Forms.Button
        Me.Button_Restore_From_File = New System.Windows.Forms.Button
        Me.Label_Msg = New System.Windows.Forms.Label
        Me.Button_2nd = New System.Windows.Forms.Button
        Me.TextBox_TC8 = New System.Windows.Forms.TextBox
        Me.Button87 = New System.Windows.Forms.Button
        Me.Button88 = New System.Windows.Forms.Button
        Me.Label_TC_8 = New System.Windows.Forms.Label
        Me.Button86 = New System.Windows.Forms.Button
        Me.Button85 = New System.Windows.Forms.Button
        Me.Button84 = New System.Windows.Forms.Button
        Me.Button83 = New System.Windows.Forms.Button
        Me.Button82 = New System.Windows.Forms.Button
        Me.Button81 = New System.Windows.Forms.Button
        Me.Button80 = New System.Windows.Forms.Button
        Me.Button79 = New System.Windows.Forms.Button
        Me.Button78 = New System.Windows.Forms.Button
        Me.Panel_Pump_Cntl = New System.Windows.Forms.Panel
        Me.Label_Pump_OFF = New System.Windows.Forms.Label
        Me.Label_Pump_ON = New System.Windows.Forms.Label
        Me.RadioButton_OFF = New System.Windows.Forms.RadioButton
        Me.RadioButton_ON = New System.Windows.Forms.RadioButton
        Me.Label_Uploading_Firmware = New System.Windows.Forms.Label
        Me.TextBox_Upload = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label_Console_RTC_ID = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox_Console_SN = New System.Windows.Forms.TextBox
        Me.TextBox_DGM_A_SN = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Button_DGM_Orifice_Cal = New System.Windows.Forms.Button
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Abs = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_DGM_cm3_pause = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_DeltaP_Zero_ADC = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox_DeltaP_Zero_cmH2O = New System.Windows.Forms.TextBox
        Me.Button_Delta_P_Zero = New System.Windows.Forms.Button
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Button_Del_P_Zero = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button_Main_DD = New System.Windows.Forms.Button
        Me.Button_Main_D = New System.Windows.Forms.Button
        Me.Button_Main_STOP = New System.Windows.Forms.Button
        Me.Button_Main_U = New System.Windows.Forms.Button
        Me.Button_Main_UU = New System.Windows.Forms.Button
        Me.Button_Bypass_DD = New System.Windows.Forms.Button
        Me.Button_Bypass_D = New System.Windows.Forms.Button
        Me.Button_Bypass_STOP = New System.Windows.Forms.Button
        Me.Button_Bypass_U = New System.Windows.Forms.Button
        Me.Button_Bypass_UU = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label_TC_5 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox_Vac_Hi_mmHg = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_Hi_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_Zero_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_A = New System.Windows.Forms.TextBox
        Me.TextBox_Vac_Zero_mmHg = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button_Vac_HI = New System.Windows.Forms.Button
        Me.Button_Vac_LO = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.PictureBox_Vac = New System.Windows.Forms.PictureBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox_DeltaH_Hi_cmH2O = New System.Windows.Forms.TextBox
        Me.TextBox_DeltaH_Hi_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_DeltaH_Zero_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_Delta_H = New System.Windows.Forms.TextBox
        Me.TextBox_DeltaH_Zero_cmH2O = New System.Windows.Forms.TextBox
        Me.Button_Delta_H_HI = New System.Windows.Forms.Button
        Me.Button_Delta_H_LO = New System.Windows.Forms.Button
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.PictureBox_Delta_H = New System.Windows.Forms.PictureBox
        Me.TextBox_User_Assigned_Console_Name = New System.Windows.Forms.TextBox
        Me.TextBox_Baro_mmHg = New System.Windows.Forms.TextBox
        Me.TextBox_Baro_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_Baro = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Button_Baro = New System.Windows.Forms.Button
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox_DeltaP_Hi_cmH2O = New System.Windows.Forms.TextBox
        Me.TextBox_DeltaP_Hi_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_DeltaP_Lo_ADC = New System.Windows.Forms.TextBox
        Me.TextBox_Delta_P = New System.Windows.Forms.TextBox
        Me.TextBox_DeltaP_Lo_cmH2O = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button_Delta_P_HI = New System.Windows.Forms.Button
        Me.Button_Delta_P_LO = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.PictureBox_Delta_P = New System.Windows.Forms.PictureBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox_Calib_pt_11 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_10 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_9 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_8 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_7 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_6 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_5 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_4 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_3 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_2 = New System.Windows.Forms.TextBox
        Me.TextBox_Calib_pt_1 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label_Main = New System.Windows.Forms.Label
        Me.Label_By_Pass = New System.Windows.Forms.Label
        Me.TextBox_Protect = New System.Windows.Forms.TextBox
        Me.TrackBar_Main = New System.Windows.Forms.TrackBar
        Me.TextBox_TC7 = New System.Windows.Forms.TextBox
        Me.TextBox_TC6 = New System.Windows.Forms.TextBox
        Me.TextBox_TC5 = New System.Windows.Forms.TextBox
        Me.TextBox_TC4 = New System.Windows.Forms.TextBox
        Me.TextBox_TC3 = New System.Windows.Forms.TextBox
        Me.TextBox_TC2 = New System.Windows.Forms.TextBox
        Me.TextBox_TC1 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button67 = New System.Windows.Forms.Button
        Me.Button68 = New System.Windows.Forms.Button
        Me.Button69 = New System.Windows.Forms.Button
        Me.Button70 = New System.Windows.Forms.Button
        Me.Button71 = New System.Windows.Forms.Button
        Me.Button72 = New System.Windows.Forms.Button
        Me.Button73 = New System.Windows.Forms.Button
        Me.Button74 = New System.Windows.Forms.Button
        Me.Button75 = New System.Windows.Forms.Button
        Me.Button76 = New System.Windows.Forms.Button
        Me.Button65 = New System.Windows.Forms.Button
        Me.Button66 = New System.Windows.Forms.Button
        Me.Button45 = New System.Windows.Forms.Button
        Me.Button46 = New System.Windows.Forms.Button
        Me.Button47 = New System.Windows.Forms.Button
        Me.Button48 = New System.Windows.Forms.Button
        Me.Button49 = New System.Windows.Forms.Button
        Me.Button50 = New System.Windows.Forms.Button
        Me.Button51 = New System.Windows.Forms.Button
        Me.Button52 = New System.Windows.Forms.Button
        Me.Button53 = New System.Windows.Forms.Button
        Me.Button54 = New System.Windows.Forms.Button
        Me.Button55 = New System.Windows.Forms.Button
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button39 = New System.Windows.Forms.Button
        Me.Button40 = New System.Windows.Forms.Button
        Me.Button41 = New System.Windows.Forms.Button
        Me.Button42 = New System.Windows.Forms.Button
        Me.Button43 = New System.Windows.Forms.Button
        Me.Button44 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label_TC_6 = New System.Windows.Forms.Label
        Me.Label_TC_7 = New System.Windows.Forms.Label
        Me.Label_TC_1 = New System.Windows.Forms.Label
        Me.Label_TC_4 = New System.Windows.Forms.Label
        Me.Label_TC_3 = New System.Windows.Forms.Label
        Me.Label_TC_2 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_11 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_10 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_9 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_8 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_7 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_6 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_5 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_4 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_3 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_2 = New System.Windows.Forms.Label
        Me.Label_Calib_pt_1 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Button64 = New System.Windows.Forms.Button
        Me.Button63 = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button62 = New System.Windows.Forms.Button
        Me.Button61 = New System.Windows.Forms.Button
        Me.Button60 = New System.Windows.Forms.Button
        Me.Button59 = New System.Windows.Forms.Button
        Me.Button58 = New System.Windows.Forms.Button
        Me.Button57 = New System.Windows.Forms.Button
        Me.Button56 = New System.Windows.Forms.Button
        Me.Button77 = New System.Windows.Forms.Button
        Me.Button100 = New System.Windows.Forms.Button
        Me.Button101 = New System.Windows.Forms.Button
        Me.Button102 = New System.Windows.Forms.Button
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.TrackBar_Bypass = New System.Windows.Forms.TrackBar
        Me.Label57 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog
        Me.Panel_Valves_Controls = New System.Windows.Forms.Panel
        Me.Label_Read_ONLY = New System.Windows.Forms.Label
        Me.Label_Main_ = New System.Windows.Forms.Label
        Me.Label_Bypass_ = New System.Windows.Forms.Label
        Me.Button_AutoValvesCal = New System.Windows.Forms.Button
        Me.Label_Del_H_in = New System.Windows.Forms.Label
        Me.Panel_Valves = New System.Windows.Forms.Panel
        Me.Button_Record = New System.Windows.Forms.Button
        Me.Panel_Enable.SuspendLayout()
        Me.Panel_Pump_Cntl.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_Vac, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Delta_H, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Delta_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar_Bypass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Valves_Controls.SuspendLayout()
        Me.Panel_Valves.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(464, 249)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(238, 21)
        Me.GroupBox3.TabIndex = 1432
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Delta H"
        '
        'CheckBox_Dis_From_Orifice
        '
        Me.CheckBox_Dis_From_Orifice.AutoSize = True
        Me.CheckBox_Dis_From_Orifice.BackColor = System.Drawing.Color.Honeydew
        Me.CheckBox_Dis_From_Orifice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Dis_From_Orifice.ForeColor = System.Drawing.Color.Black
        Me.CheckBox_Dis_From_Orifice.Location = New System.Drawing.Point(474, 273)
        Me.CheckBox_Dis_From_Orifice.Name = "CheckBox_Dis_From_Orifice"
        Me.CheckBox_Dis_From_Orifice.Size = New System.Drawing.Size(185, 19)
        Me.CheckBox_Dis_From_Orifice.TabIndex = 1508
        Me.CheckBox_Dis_From_Orifice.Text = "Disconnect from DGM Orifice"
        Me.CheckBox_Dis_From_Orifice.UseVisualStyleBackColor = False
        '
        'Button_Exit
        '
        Me.Button_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.ForeColor = System.Drawing.Color.Green
        Me.Button_Exit.Location = New System.Drawing.Point(843, 509)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(110, 26)
        Me.Button_Exit.TabIndex = 1388
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = False
        '
        'Button_Print_Screen
        '
        Me.Button_Print_Screen.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Print_Screen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Print_Screen.ForeColor = System.Drawing.Color.Green
        Me.Button_Print_Screen.Location = New System.Drawing.Point(843, 363)
        Me.Button_Print_Screen.Name = "Button_Print_Screen"
        Me.Button_Print_Screen.Size = New System.Drawing.Size(110, 26)
        Me.Button_Print_Screen.TabIndex = 1400
        Me.Button_Print_Screen.Text = "Print Screen"
        Me.Button_Print_Screen.UseVisualStyleBackColor = False
        '
        'Panel_Enable
        '
        Me.Panel_Enable.Controls.Add(Me.Button_Save)
        Me.Panel_Enable.Controls.Add(Me.Button_Restore_To_File)
        Me.Panel_Enable.Controls.Add(Me.Button_Restore_From_File)
        Me.Panel_Enable.Controls.Add(Me.Label_Msg)
        Me.Panel_Enable.Enabled = False
        Me.Panel_Enable.Location = New System.Drawing.Point(838, 397)
        Me.Panel_Enable.Name = "Panel_Enable"
        Me.Panel_Enable.Size = New System.Drawing.Size(136, 108)
        Me.Panel_Enable.TabIndex = 1507
        '
        'Button_Save
        '
        Me.Button_Save.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save.ForeColor = System.Drawing.Color.Green
        Me.Button_Save.Location = New System.Drawing.Point(5, 78)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(110, 26)
        Me.Button_Save.TabIndex = 7
        Me.Button_Save.Text = "Save"
        Me.Button_Save.UseVisualStyleBackColor = False
        '
        'Button_Restore_To_File
        '
        Me.Button_Restore_To_File.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Restore_To_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Restore_To_File.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button_Restore_To_File.Location = New System.Drawing.Point(5, 3)
        Me.Button_Restore_To_File.Name = "Button_Restore_To_File"
        Me.Button_Restore_To_File.Size = New System.Drawing.Size(110, 26)
        Me.Button_Restore_To_File.TabIndex = 332
        Me.Button_Restore_To_File.Text = "Save To File"
        Me.Button_Restore_To_File.UseVisualStyleBackColor = False
        '
        'Button_Restore_From_File
        '
        Me.Button_Restore_From_File.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Restore_From_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Restore_From_File.ForeColor = System.Drawing.Color.DarkOliveGreen
        Me.Button_Restore_From_File.Location = New System.Drawing.Point(5, 35)
        Me.Button_Restore_From_File.Name = "Button_Restore_From_File"
        Me.Button_Restore_From_File.Size = New System.Drawing.Size(110, 26)
        Me.Button_Restore_From_File.TabIndex = 331
        Me.Button_Restore_From_File.Text = "Restore From File"
        Me.Button_Restore_From_File.UseVisualStyleBackColor = False
        '
        'Label_Msg
        '
        Me.Label_Msg.BackColor = System.Drawing.Color.Transparent
        Me.Label_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Msg.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_Msg.Location = New System.Drawing.Point(19, 58)
        Me.Label_Msg.Name = "Label_Msg"
        Me.Label_Msg.Size = New System.Drawing.Size(82, 23)
        Me.Label_Msg.TabIndex = 329
        Me.Label_Msg.Text = "not saved"
        Me.Label_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_2nd
        '
        Me.Button_2nd.BackColor = System.Drawing.SystemColors.Control
        Me.Button_2nd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_2nd.ForeColor = System.Drawing.Color.DarkBlue
        Me.Button_2nd.Location = New System.Drawing.Point(843, 309)
        Me.Button_2nd.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_2nd.Name = "Button_2nd"
        Me.Button_2nd.Size = New System.Drawing.Size(110, 45)
        Me.Button_2nd.TabIndex = 1506
        Me.Button_2nd.Text = "Calibration Screen 2"
        Me.Button_2nd.UseVisualStyleBackColor = False
        '
        'TextBox_TC8
        '
        Me.TextBox_TC8.BackColor = System.Drawing.SystemColors.Menu
        Me.TextBox_TC8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TC8.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_TC8.Location = New System.Drawing.Point(409, 59)
        Me.TextBox_TC8.Name = "TextBox_TC8"
        Me.TextBox_TC8.Size = New System.Drawing.Size(40, 20)
        Me.TextBox_TC8.TabIndex = 1505
        Me.TextBox_TC8.Text = "1234"
        Me.TextBox_TC8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button87
        '
        Me.Button87.BackColor = System.Drawing.Color.Gold
        Me.Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button87.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button87.Location = New System.Drawing.Point(407, 294)
        Me.Button87.Name = "Button87"
        Me.Button87.Size = New System.Drawing.Size(43, 24)
        Me.Button87.TabIndex = 1495
        Me.Button87.Text = "0"
        Me.Button87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Me.Button88.BackColor = System.Drawing.Color.Gold
        Me.Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button88.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button88.Location = New System.Drawing.Point(407, 318)
        Me.Button88.Name = "Button88"
        Me.Button88.Size = New System.Drawing.Size(43, 24)
        Me.Button88.TabIndex = 1494
        Me.Button88.Text = "0"
        Me.Button88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button88.UseVisualStyleBackColor = False
        '
        'Label_TC_8
        '
        Me.Label_TC_8.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_TC_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_8.ForeColor = System.Drawing.Color.White
        Me.Label_TC_8.Location = New System.Drawing.Point(406, 33)
        Me.Label_TC_8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TC_8.Name = "Label_TC_8"
        Me.Label_TC_8.Size = New System.Drawing.Size(44, 26)
        Me.Label_TC_8.TabIndex = 1493
        Me.Label_TC_8.Text = "Spare"
        Me.Label_TC_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button86
        '
        Me.Button86.BackColor = System.Drawing.Color.Gold
        Me.Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button86.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button86.Location = New System.Drawing.Point(407, 270)
        Me.Button86.Name = "Button86"
        Me.Button86.Size = New System.Drawing.Size(43, 24)
        Me.Button86.TabIndex = 1496
        Me.Button86.Text = "0"
        Me.Button86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button86.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Me.Button85.BackColor = System.Drawing.Color.Gold
        Me.Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button85.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button85.Location = New System.Drawing.Point(407, 246)
        Me.Button85.Name = "Button85"
        Me.Button85.Size = New System.Drawing.Size(43, 24)
        Me.Button85.TabIndex = 1497
        Me.Button85.Text = "0"
        Me.Button85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button85.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Me.Button84.BackColor = System.Drawing.Color.Gold
        Me.Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button84.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button84.Location = New System.Drawing.Point(407, 222)
        Me.Button84.Name = "Button84"
        Me.Button84.Size = New System.Drawing.Size(43, 24)
        Me.Button84.TabIndex = 1498
        Me.Button84.Text = "0"
        Me.Button84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button84.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Me.Button83.BackColor = System.Drawing.Color.Gold
        Me.Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button83.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button83.Location = New System.Drawing.Point(407, 198)
        Me.Button83.Name = "Button83"
        Me.Button83.Size = New System.Drawing.Size(43, 24)
        Me.Button83.TabIndex = 1499
        Me.Button83.Text = "0"
        Me.Button83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button83.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Me.Button82.BackColor = System.Drawing.Color.Gold
        Me.Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button82.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button82.Location = New System.Drawing.Point(407, 174)
        Me.Button82.Name = "Button82"
        Me.Button82.Size = New System.Drawing.Size(43, 24)
        Me.Button82.TabIndex = 1500
        Me.Button82.Text = "0"
        Me.Button82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button82.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Me.Button81.BackColor = System.Drawing.Color.Gold
        Me.Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button81.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button81.Location = New System.Drawing.Point(407, 150)
        Me.Button81.Name = "Button81"
        Me.Button81.Size = New System.Drawing.Size(43, 24)
        Me.Button81.TabIndex = 1501
        Me.Button81.Text = "0"
        Me.Button81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button81.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Me.Button80.BackColor = System.Drawing.Color.Gold
        Me.Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button80.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button80.Location = New System.Drawing.Point(407, 126)
        Me.Button80.Name = "Button80"
        Me.Button80.Size = New System.Drawing.Size(43, 24)
        Me.Button80.TabIndex = 1502
        Me.Button80.Text = "0"
        Me.Button80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button80.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Me.Button79.BackColor = System.Drawing.Color.Gold
        Me.Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button79.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button79.Location = New System.Drawing.Point(407, 102)
        Me.Button79.Name = "Button79"
        Me.Button79.Size = New System.Drawing.Size(43, 24)
        Me.Button79.TabIndex = 1503
        Me.Button79.Text = "0"
        Me.Button79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button79.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Me.Button78.BackColor = System.Drawing.Color.Gold
        Me.Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button78.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button78.Location = New System.Drawing.Point(407, 78)
        Me.Button78.Name = "Button78"
        Me.Button78.Size = New System.Drawing.Size(43, 24)
        Me.Button78.TabIndex = 1504
        Me.Button78.Text = "0"
        Me.Button78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button78.UseVisualStyleBackColor = False
        '
        'Panel_Pump_Cntl
        '
        Me.Panel_Pump_Cntl.Controls.Add(Me.Label_Pump_OFF)
        Me.Panel_Pump_Cntl.Controls.Add(Me.Label_Pump_ON)
        Me.Panel_Pump_Cntl.Controls.Add(Me.RadioButton_OFF)
        Me.Panel_Pump_Cntl.Controls.Add(Me.RadioButton_ON)
        Me.Panel_Pump_Cntl.Location = New System.Drawing.Point(716, 176)
        Me.Panel_Pump_Cntl.Name = "Panel_Pump_Cntl"
        Me.Panel_Pump_Cntl.Size = New System.Drawing.Size(45, 50)
        Me.Panel_Pump_Cntl.TabIndex = 1491
        '
        'Label_Pump_OFF
        '
        Me.Label_Pump_OFF.AutoSize = True
        Me.Label_Pump_OFF.Location = New System.Drawing.Point(16, 32)
        Me.Label_Pump_OFF.Name = "Label_Pump_OFF"
        Me.Label_Pump_OFF.Size = New System.Drawing.Size(30, 15)
        Me.Label_Pump_OFF.TabIndex = 660
        Me.Label_Pump_OFF.Text = "OFF"
        '
        'Label_Pump_ON
        '
        Me.Label_Pump_ON.AutoSize = True
        Me.Label_Pump_ON.Location = New System.Drawing.Point(16, 8)
        Me.Label_Pump_ON.Name = "Label_Pump_ON"
        Me.Label_Pump_ON.Size = New System.Drawing.Size(25, 15)
        Me.Label_Pump_ON.TabIndex = 659
        Me.Label_Pump_ON.Text = "ON"
        '
        'RadioButton_OFF
        '
        Me.RadioButton_OFF.AutoSize = True
        Me.RadioButton_OFF.Checked = True
        Me.RadioButton_OFF.Location = New System.Drawing.Point(3, 33)
        Me.RadioButton_OFF.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_OFF.Name = "RadioButton_OFF"
        Me.RadioButton_OFF.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_OFF.TabIndex = 658
        Me.RadioButton_OFF.TabStop = True
        Me.RadioButton_OFF.UseVisualStyleBackColor = True
        '
        'RadioButton_ON
        '
        Me.RadioButton_ON.AutoSize = True
        Me.RadioButton_ON.Location = New System.Drawing.Point(3, 10)
        Me.RadioButton_ON.Name = "RadioButton_ON"
        Me.RadioButton_ON.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_ON.TabIndex = 657
        Me.RadioButton_ON.UseVisualStyleBackColor = True
        '
        'Label_Uploading_Firmware
        '
        Me.Label_Uploading_Firmware.BackColor = System.Drawing.Color.Yellow
        Me.Label_Uploading_Firmware.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Uploading_Firmware.Location = New System.Drawing.Point(742, 20)
        Me.Label_Uploading_Firmware.Name = "Label_Uploading_Firmware"
        Me.Label_Uploading_Firmware.Size = New System.Drawing.Size(193, 70)
        Me.Label_Uploading_Firmware.TabIndex = 1490
        Me.Label_Uploading_Firmware.Text = "Please Wait...  Uploading Firmware"
        Me.Label_Uploading_Firmware.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Uploading_Firmware.Visible = False
        '
        'TextBox_Upload
        '
        Me.TextBox_Upload.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Upload.Location = New System.Drawing.Point(742, 90)
        Me.TextBox_Upload.Name = "TextBox_Upload"
        Me.TextBox_Upload.Size = New System.Drawing.Size(193, 21)
        Me.TextBox_Upload.TabIndex = 1489
        Me.TextBox_Upload.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox_Upload.Visible = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(8, 515)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(216, 20)
        Me.Label36.TabIndex = 1487
        Me.Label36.Text = "User Assigned Console Name:"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.LightBlue
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(238, 391)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(220, 20)
        Me.GroupBox1.TabIndex = 1385
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "DGM and Orifice"
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox6.ForeColor = System.Drawing.Color.Black
        Me.GroupBox6.Location = New System.Drawing.Point(11, 392)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(220, 20)
        Me.GroupBox6.TabIndex = 1384
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Serial Numbers"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.SystemColors.Control
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label31)
        Me.Panel2.Controls.Add(Me.Label_Console_RTC_ID)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.TextBox_Console_SN)
        Me.Panel2.Controls.Add(Me.TextBox_DGM_A_SN)
        Me.Panel2.Location = New System.Drawing.Point(10, 410)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(221, 97)
        Me.Panel2.TabIndex = 1486
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(-5, 66)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 16)
        Me.Label31.TabIndex = 349
        Me.Label31.Text = "Board:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Console_RTC_ID
        '
        Me.Label_Console_RTC_ID.BackColor = System.Drawing.Color.Transparent
        Me.Label_Console_RTC_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_RTC_ID.ForeColor = System.Drawing.Color.Black
        Me.Label_Console_RTC_ID.Location = New System.Drawing.Point(52, 62)
        Me.Label_Console_RTC_ID.Name = "Label_Console_RTC_ID"
        Me.Label_Console_RTC_ID.Size = New System.Drawing.Size(173, 23)
        Me.Label_Console_RTC_ID.TabIndex = 1192
        Me.Label_Console_RTC_ID.Text = "AAAA-BBBB-CCCC-DDDD"
        Me.Label_Console_RTC_ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(0, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 16)
        Me.Label3.TabIndex = 344
        Me.Label3.Text = "Console"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(0, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 16)
        Me.Label4.TabIndex = 345
        Me.Label4.Text = "DGM"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'TextBox_Console_SN
        '
        Me.TextBox_Console_SN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Console_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Console_SN.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Console_SN.Location = New System.Drawing.Point(53, 9)
        Me.TextBox_Console_SN.Name = "TextBox_Console_SN"
        Me.TextBox_Console_SN.Size = New System.Drawing.Size(141, 21)
        Me.TextBox_Console_SN.TabIndex = 347
        Me.TextBox_Console_SN.Text = "123456789 123456"
        '
        'TextBox_DGM_A_SN
        '
        Me.TextBox_DGM_A_SN.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DGM_A_SN.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_A_SN.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DGM_A_SN.Location = New System.Drawing.Point(53, 38)
        Me.TextBox_DGM_A_SN.Name = "TextBox_DGM_A_SN"
        Me.TextBox_DGM_A_SN.Size = New System.Drawing.Size(141, 21)
        Me.TextBox_DGM_A_SN.TabIndex = 348
        Me.TextBox_DGM_A_SN.Text = "DGM SR1"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button_DGM_Orifice_Cal)
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label50)
        Me.Panel1.Controls.Add(Me.TextBox_Del_H_Abs)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TextBox_DGM_cm3_pause)
        Me.Panel1.Controls.Add(Me.Label44)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Location = New System.Drawing.Point(237, 410)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(221, 97)
        Me.Panel1.TabIndex = 1485
        '
        'Button_DGM_Orifice_Cal
        '
        Me.Button_DGM_Orifice_Cal.BackColor = System.Drawing.SystemColors.Control
        Me.Button_DGM_Orifice_Cal.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DGM_Orifice_Cal.ForeColor = System.Drawing.Color.DarkBlue
        Me.Button_DGM_Orifice_Cal.Location = New System.Drawing.Point(36, 57)
        Me.Button_DGM_Orifice_Cal.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_DGM_Orifice_Cal.Name = "Button_DGM_Orifice_Cal"
        Me.Button_DGM_Orifice_Cal.Size = New System.Drawing.Size(144, 26)
        Me.Button_DGM_Orifice_Cal.TabIndex = 1217
        Me.Button_DGM_Orifice_Cal.Text = "Calibration Sheet"
        Me.Button_DGM_Orifice_Cal.UseVisualStyleBackColor = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(194, 81)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 15)
        Me.Label56.TabIndex = 1202
        Me.Label56.Text = "2"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.Visible = False
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(160, 72)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(80, 23)
        Me.Label50.TabIndex = 1201
        Me.Label50.Text = "mmH   0"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.Visible = False
        '
        'TextBox_Del_H_Abs
        '
        Me.TextBox_Del_H_Abs.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Del_H_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Abs.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Del_H_Abs.Location = New System.Drawing.Point(102, 73)
        Me.TextBox_Del_H_Abs.Name = "TextBox_Del_H_Abs"
        Me.TextBox_Del_H_Abs.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_Del_H_Abs.TabIndex = 1199
        Me.TextBox_Del_H_Abs.Text = "38.811"
        Me.TextBox_Del_H_Abs.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(29, 76)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 13)
        Me.Label18.TabIndex = 1200
        Me.Label18.Text = "Delta_H @"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Visible = False
        '
        'TextBox_DGM_cm3_pause
        '
        Me.TextBox_DGM_cm3_pause.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DGM_cm3_pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_cm3_pause.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DGM_cm3_pause.Location = New System.Drawing.Point(101, 10)
        Me.TextBox_DGM_cm3_pause.Name = "TextBox_DGM_cm3_pause"
        Me.TextBox_DGM_cm3_pause.Size = New System.Drawing.Size(79, 21)
        Me.TextBox_DGM_cm3_pause.TabIndex = 1187
        Me.TextBox_DGM_cm3_pause.Text = ".5"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Black
        Me.Label44.Location = New System.Drawing.Point(202, 27)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(14, 15)
        Me.Label44.TabIndex = 1196
        Me.Label44.Text = "3"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(16, 27)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(233, 23)
        Me.Label11.TabIndex = 1195
        Me.Label11.Text = "Example: .5 = 2 pulse per cm"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(33, 10)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(14, 13)
        Me.Label32.TabIndex = 1193
        Me.Label32.Text = "3"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(9, 9)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(95, 20)
        Me.Label8.TabIndex = 1188
        Me.Label8.Text = "cm    / pulse "
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_DeltaP_Zero_ADC
        '
        Me.TextBox_DeltaP_Zero_ADC.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_DeltaP_Zero_ADC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaP_Zero_ADC.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaP_Zero_ADC.Location = New System.Drawing.Point(560, 175)
        Me.TextBox_DeltaP_Zero_ADC.Name = "TextBox_DeltaP_Zero_ADC"
        Me.TextBox_DeltaP_Zero_ADC.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_DeltaP_Zero_ADC.TabIndex = 1478
        Me.TextBox_DeltaP_Zero_ADC.Text = "4095"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox1.Location = New System.Drawing.Point(561, 174)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox1.TabIndex = 1479
        Me.TextBox1.Text = "4095"
        '
        'TextBox_DeltaP_Zero_cmH2O
        '
        Me.TextBox_DeltaP_Zero_cmH2O.BackColor = System.Drawing.Color.Lavender
        Me.TextBox_DeltaP_Zero_cmH2O.Enabled = False
        Me.TextBox_DeltaP_Zero_cmH2O.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DeltaP_Zero_cmH2O.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_DeltaP_Zero_cmH2O.Location = New System.Drawing.Point(608, 175)
        Me.TextBox_DeltaP_Zero_cmH2O.Name = "TextBox_DeltaP_Zero_cmH2O"
        Me.TextBox_DeltaP_Zero_cmH2O.Size = New System.Drawing.Size(44, 21)
        Me.TextBox_DeltaP_Zero_cmH2O.TabIndex = 1481
        Me.TextBox_DeltaP_Zero_cmH2O.Text = "0"
        '
        'Button_Delta_P_Zero
        '
        Me.Button_Delta_P_Zero.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Delta_P_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Delta_P_Zero.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Delta_P_Zero.Location = New System.Drawing.Point(544, 174)
        Me.Button_Delta_P_Zero.Name = "Button_Delta_P_Zero"
        Me.Button_Delta_P_Zero.Size = New System.Drawing.Size(16, 24)
        Me.Button_Delta_P_Zero.TabIndex = 1483
        Me.Button_Delta_P_Zero.Text = ">"
        Me.Button_Delta_P_Zero.UseVisualStyleBackColor = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.Lavender
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox2.Location = New System.Drawing.Point(609, 174)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox2.TabIndex = 1480
        Me.TextBox2.Text = "0"
        '
        'Button_Del_P_Zero
        '
        Me.Button_Del_P_Zero.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Del_P_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del_P_Zero.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Del_P_Zero.Location = New System.Drawing.Point(545, 174)
        Me.Button_Del_P_Zero.Name = "Button_Del_P_Zero"
        Me.Button_Del_P_Zero.Size = New System.Drawing.Size(16, 24)
        Me.Button_Del_P_Zero.TabIndex = 1484
        Me.Button_Del_P_Zero.Text = ">"
        Me.Button_Del_P_Zero.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Bisque
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

End Class
