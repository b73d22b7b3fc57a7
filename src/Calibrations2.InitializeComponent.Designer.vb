Partial Public Class Calibrations2
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label_Msg = New System.Windows.Forms.Label()
        Me.Button_Return = New System.Windows.Forms.Button()
        Me.TextBox_MAC_Voltage_10 = New System.Windows.Forms.TextBox()
        Me.Button_MAC_20 = New System.Windows.Forms.Button()
        Me.Button_MAC_4 = New System.Windows.Forms.Button()
        Me.Label_Most_C_HI = New System.Windows.Forms.Label()
        Me.Label_Most_C_LO = New System.Windows.Forms.Label()
        Me.TextBox_MAC_Current_20 = New System.Windows.Forms.TextBox()
        Me.TextBox_MAC_Voltage_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_ADC2 = New System.Windows.Forms.TextBox()
        Me.TextBox_MAC_Current_4 = New System.Windows.Forms.TextBox()
        Me.Button_MAC_10 = New System.Windows.Forms.Button()
        Me.Button_MAC_1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_MAC_Current = New System.Windows.Forms.Label()
        Me.Label_MAC_Voltage = New System.Windows.Forms.Label()
        Me.Label_Most_V_HI = New System.Windows.Forms.Label()
        Me.Label_Most_V_LO = New System.Windows.Forms.Label()
        Me.Label_Ext_Input_Type = New System.Windows.Forms.Label()
        Me.TextBox_Flow_Voltage_10 = New System.Windows.Forms.TextBox()
        Me.Button_Flow_20 = New System.Windows.Forms.Button()
        Me.Button_Flow_4 = New System.Windows.Forms.Button()
        Me.Label_Flow_C_HI = New System.Windows.Forms.Label()
        Me.Label_Flow_C_LO = New System.Windows.Forms.Label()
        Me.TextBox_Flow_Current_20 = New System.Windows.Forms.TextBox()
        Me.TextBox_Flow_Voltage_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_ADC1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Flow_Current_4 = New System.Windows.Forms.TextBox()
        Me.Button_Flow_10 = New System.Windows.Forms.Button()
        Me.Button_Flow_1 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label_Flow_Current = New System.Windows.Forms.Label()
        Me.Label_Flow_Voltage = New System.Windows.Forms.Label()
        Me.Label_Flow_V_HI = New System.Windows.Forms.Label()
        Me.Label_Flow_V_LO = New System.Windows.Forms.Label()
        Me.Button_Relay_Change = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Timer_Cal2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.TextBox_Remote_Paused = New System.Windows.Forms.TextBox()
        Me.TextBox_Water = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_Save_Filter = New System.Windows.Forms.Button()
        Me.Button_Load_Filter = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TextBox_Filter_Pwr_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Pwr_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Pwr_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Pwr_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Pwr_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Pwr_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Pwr_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Pwr_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Dif_1 = New System.Windows.Forms.TextBox()
        Me.Button_Save_Oven = New System.Windows.Forms.Button()
        Me.Button_Load_Oven = New System.Windows.Forms.Button()
        Me.Button_Save_Probe = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button_Load_Probe = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox_Probe_Pwr_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Pwr_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Pwr_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Pwr_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Pwr_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Pwr_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Pwr_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Pwr_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Dif_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_8 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_7 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_6 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Pwr_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Oven_Dif_1 = New System.Windows.Forms.TextBox()
        Me.Label_Name_Slot18 = New System.Windows.Forms.Label()
        Me.Label_Name_Slot17 = New System.Windows.Forms.Label()
        Me.Label_Name_Slot16 = New System.Windows.Forms.Label()
        Me.Label_Name_Slot15 = New System.Windows.Forms.Label()
        Me.Label_Name_Slot14 = New System.Windows.Forms.Label()
        Me.Label_Name_Slot13 = New System.Windows.Forms.Label()
        Me.Label_Name_Slot12 = New System.Windows.Forms.Label()
        Me.Label_Name_Slot11 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.SaveFileDialog_Probe = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog_Oven = New System.Windows.Forms.SaveFileDialog()
        Me.SaveFileDialog_Filter = New System.Windows.Forms.SaveFileDialog()
        Me.Label_Read_ONLY = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Msg
        '
        Me.Label_Msg.BackColor = System.Drawing.Color.AliceBlue
        Me.Label_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Msg.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label_Msg.Location = New System.Drawing.Point(742, 359)
        Me.Label_Msg.Name = "Label_Msg"
        Me.Label_Msg.Size = New System.Drawing.Size(106, 23)
        Me.Label_Msg.TabIndex = 967
        Me.Label_Msg.Text = "Not Saved"
        Me.Label_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Msg.Visible = False
        '
        'Button_Return
        '
        Me.Button_Return.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Return.ForeColor = System.Drawing.Color.Green
        Me.Button_Return.Location = New System.Drawing.Point(743, 425)
        Me.Button_Return.Name = "Button_Return"
        Me.Button_Return.Size = New System.Drawing.Size(104, 25)
        Me.Button_Return.TabIndex = 966
        Me.Button_Return.Text = "Return"
        Me.Button_Return.UseVisualStyleBackColor = True
        '
        'TextBox_MAC_Voltage_10
        '
        Me.TextBox_MAC_Voltage_10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_MAC_Voltage_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Voltage_10.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_MAC_Voltage_10.Location = New System.Drawing.Point(139, 254)
        Me.TextBox_MAC_Voltage_10.Name = "TextBox_MAC_Voltage_10"
        Me.TextBox_MAC_Voltage_10.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_MAC_Voltage_10.TabIndex = 963
        Me.TextBox_MAC_Voltage_10.Text = "4095"
        Me.TextBox_MAC_Voltage_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_MAC_20
        '
        Me.Button_MAC_20.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_MAC_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MAC_20.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_MAC_20.Location = New System.Drawing.Point(259, 254)
        Me.Button_MAC_20.Name = "Button_MAC_20"
        Me.Button_MAC_20.Size = New System.Drawing.Size(16, 24)
        Me.Button_MAC_20.TabIndex = 962
        Me.Button_MAC_20.Text = ">"
        Me.Button_MAC_20.UseVisualStyleBackColor = False
        '
        'Button_MAC_4
        '
        Me.Button_MAC_4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_MAC_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MAC_4.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_MAC_4.Location = New System.Drawing.Point(259, 226)
        Me.Button_MAC_4.Name = "Button_MAC_4"
        Me.Button_MAC_4.Size = New System.Drawing.Size(16, 24)
        Me.Button_MAC_4.TabIndex = 961
        Me.Button_MAC_4.Text = ">"
        Me.Button_MAC_4.UseVisualStyleBackColor = False
        '
        'Label_Most_C_HI
        '
        Me.Label_Most_C_HI.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Most_C_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Most_C_HI.ForeColor = System.Drawing.Color.Black
        Me.Label_Most_C_HI.Location = New System.Drawing.Point(208, 254)
        Me.Label_Most_C_HI.Name = "Label_Most_C_HI"
        Me.Label_Most_C_HI.Size = New System.Drawing.Size(50, 23)
        Me.Label_Most_C_HI.TabIndex = 960
        Me.Label_Most_C_HI.Text = "20mA"
        Me.Label_Most_C_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Most_C_LO
        '
        Me.Label_Most_C_LO.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Most_C_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Most_C_LO.ForeColor = System.Drawing.Color.Black
        Me.Label_Most_C_LO.Location = New System.Drawing.Point(211, 226)
        Me.Label_Most_C_LO.Name = "Label_Most_C_LO"
        Me.Label_Most_C_LO.Size = New System.Drawing.Size(47, 23)
        Me.Label_Most_C_LO.TabIndex = 959
        Me.Label_Most_C_LO.Text = "4mA"
        Me.Label_Most_C_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_MAC_Current_20
        '
        Me.TextBox_MAC_Current_20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_MAC_Current_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Current_20.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_MAC_Current_20.Location = New System.Drawing.Point(287, 306)
        Me.TextBox_MAC_Current_20.Name = "TextBox_MAC_Current_20"
        Me.TextBox_MAC_Current_20.Size = New System.Drawing.Size(56, 21)
        Me.TextBox_MAC_Current_20.TabIndex = 954
        Me.TextBox_MAC_Current_20.Text = "5.11"
        '
        'TextBox_MAC_Voltage_1
        '
        Me.TextBox_MAC_Voltage_1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_MAC_Voltage_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Voltage_1.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_MAC_Voltage_1.Location = New System.Drawing.Point(139, 226)
        Me.TextBox_MAC_Voltage_1.Name = "TextBox_MAC_Voltage_1"
        Me.TextBox_MAC_Voltage_1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_MAC_Voltage_1.TabIndex = 952
        Me.TextBox_MAC_Voltage_1.Text = "4095"
        Me.TextBox_MAC_Voltage_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ADC2
        '
        Me.TextBox_ADC2.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_ADC2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_ADC2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ADC2.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_ADC2.Location = New System.Drawing.Point(23, 258)
        Me.TextBox_ADC2.Name = "TextBox_ADC2"
        Me.TextBox_ADC2.ReadOnly = True
        Me.TextBox_ADC2.Size = New System.Drawing.Size(64, 16)
        Me.TextBox_ADC2.TabIndex = 949
        Me.TextBox_ADC2.Text = "1234"
        Me.TextBox_ADC2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_MAC_Current_4
        '
        Me.TextBox_MAC_Current_4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_MAC_Current_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_MAC_Current_4.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_MAC_Current_4.Location = New System.Drawing.Point(287, 274)
        Me.TextBox_MAC_Current_4.Name = "TextBox_MAC_Current_4"
        Me.TextBox_MAC_Current_4.Size = New System.Drawing.Size(56, 21)
        Me.TextBox_MAC_Current_4.TabIndex = 953
        Me.TextBox_MAC_Current_4.Text = "0"
        '
        'Button_MAC_10
        '
        Me.Button_MAC_10.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_MAC_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MAC_10.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_MAC_10.Location = New System.Drawing.Point(123, 254)
        Me.Button_MAC_10.Name = "Button_MAC_10"
        Me.Button_MAC_10.Size = New System.Drawing.Size(16, 24)
        Me.Button_MAC_10.TabIndex = 958
        Me.Button_MAC_10.Text = ">"
        Me.Button_MAC_10.UseVisualStyleBackColor = False
        '
        'Button_MAC_1
        '
        Me.Button_MAC_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_MAC_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_MAC_1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_MAC_1.Location = New System.Drawing.Point(123, 226)
        Me.Button_MAC_1.Name = "Button_MAC_1"
        Me.Button_MAC_1.Size = New System.Drawing.Size(16, 24)
        Me.Button_MAC_1.TabIndex = 957
        Me.Button_MAC_1.Text = ">"
        Me.Button_MAC_1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Honeydew
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(23, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 950
        Me.Label3.Text = "Value"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Honeydew
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(23, 226)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(64, 16)
        Me.Label4.TabIndex = 951
        Me.Label4.Text = "Current"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MAC_Current
        '
        Me.Label_MAC_Current.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_MAC_Current.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_MAC_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MAC_Current.ForeColor = System.Drawing.Color.White
        Me.Label_MAC_Current.Location = New System.Drawing.Point(287, 258)
        Me.Label_MAC_Current.Name = "Label_MAC_Current"
        Me.Label_MAC_Current.Size = New System.Drawing.Size(56, 16)
        Me.Label_MAC_Current.TabIndex = 947
        Me.Label_MAC_Current.Text = "Current"
        Me.Label_MAC_Current.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MAC_Voltage
        '
        Me.Label_MAC_Voltage.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_MAC_Voltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_MAC_Voltage.ForeColor = System.Drawing.Color.White
        Me.Label_MAC_Voltage.Location = New System.Drawing.Point(139, 210)
        Me.Label_MAC_Voltage.Name = "Label_MAC_Voltage"
        Me.Label_MAC_Voltage.Size = New System.Drawing.Size(60, 16)
        Me.Label_MAC_Voltage.TabIndex = 948
        Me.Label_MAC_Voltage.Text = "Voltage"
        Me.Label_MAC_Voltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Most_V_HI
        '
        Me.Label_Most_V_HI.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Most_V_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Most_V_HI.ForeColor = System.Drawing.Color.Black
        Me.Label_Most_V_HI.Location = New System.Drawing.Point(90, 254)
        Me.Label_Most_V_HI.Name = "Label_Most_V_HI"
        Me.Label_Most_V_HI.Size = New System.Drawing.Size(32, 23)
        Me.Label_Most_V_HI.TabIndex = 956
        Me.Label_Most_V_HI.Text = "10V"
        Me.Label_Most_V_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Most_V_LO
        '
        Me.Label_Most_V_LO.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Most_V_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Most_V_LO.ForeColor = System.Drawing.Color.Black
        Me.Label_Most_V_LO.Location = New System.Drawing.Point(90, 226)
        Me.Label_Most_V_LO.Name = "Label_Most_V_LO"
        Me.Label_Most_V_LO.Size = New System.Drawing.Size(32, 23)
        Me.Label_Most_V_LO.TabIndex = 955
        Me.Label_Most_V_LO.Text = "0V"
        Me.Label_Most_V_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Ext_Input_Type
        '
        Me.Label_Ext_Input_Type.BackColor = System.Drawing.Color.White
        Me.Label_Ext_Input_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ext_Input_Type.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Label_Ext_Input_Type.Location = New System.Drawing.Point(87, 31)
        Me.Label_Ext_Input_Type.Name = "Label_Ext_Input_Type"
        Me.Label_Ext_Input_Type.Size = New System.Drawing.Size(80, 20)
        Me.Label_Ext_Input_Type.TabIndex = 946
        Me.Label_Ext_Input_Type.Text = "Voltage"
        Me.Label_Ext_Input_Type.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Flow_Voltage_10
        '
        Me.TextBox_Flow_Voltage_10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Flow_Voltage_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Voltage_10.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Flow_Voltage_10.Location = New System.Drawing.Point(139, 132)
        Me.TextBox_Flow_Voltage_10.Name = "TextBox_Flow_Voltage_10"
        Me.TextBox_Flow_Voltage_10.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_Flow_Voltage_10.TabIndex = 945
        Me.TextBox_Flow_Voltage_10.Text = "4095"
        Me.TextBox_Flow_Voltage_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Flow_20
        '
        Me.Button_Flow_20.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Flow_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Flow_20.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Flow_20.Location = New System.Drawing.Point(259, 132)
        Me.Button_Flow_20.Name = "Button_Flow_20"
        Me.Button_Flow_20.Size = New System.Drawing.Size(16, 24)
        Me.Button_Flow_20.TabIndex = 944
        Me.Button_Flow_20.Text = ">"
        Me.Button_Flow_20.UseVisualStyleBackColor = False
        '
        'Button_Flow_4
        '
        Me.Button_Flow_4.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Flow_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Flow_4.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Flow_4.Location = New System.Drawing.Point(259, 104)
        Me.Button_Flow_4.Name = "Button_Flow_4"
        Me.Button_Flow_4.Size = New System.Drawing.Size(16, 24)
        Me.Button_Flow_4.TabIndex = 943
        Me.Button_Flow_4.Text = ">"
        Me.Button_Flow_4.UseVisualStyleBackColor = False
        '
        'Label_Flow_C_HI
        '
        Me.Label_Flow_C_HI.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Flow_C_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_C_HI.ForeColor = System.Drawing.Color.Black
        Me.Label_Flow_C_HI.Location = New System.Drawing.Point(208, 132)
        Me.Label_Flow_C_HI.Name = "Label_Flow_C_HI"
        Me.Label_Flow_C_HI.Size = New System.Drawing.Size(50, 23)
        Me.Label_Flow_C_HI.TabIndex = 942
        Me.Label_Flow_C_HI.Text = "20mA"
        Me.Label_Flow_C_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_C_LO
        '
        Me.Label_Flow_C_LO.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Flow_C_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_C_LO.ForeColor = System.Drawing.Color.Black
        Me.Label_Flow_C_LO.Location = New System.Drawing.Point(211, 104)
        Me.Label_Flow_C_LO.Name = "Label_Flow_C_LO"
        Me.Label_Flow_C_LO.Size = New System.Drawing.Size(47, 23)
        Me.Label_Flow_C_LO.TabIndex = 941
        Me.Label_Flow_C_LO.Text = "4mA"
        Me.Label_Flow_C_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Flow_Current_20
        '
        Me.TextBox_Flow_Current_20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Flow_Current_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Current_20.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Flow_Current_20.Location = New System.Drawing.Point(287, 184)
        Me.TextBox_Flow_Current_20.Name = "TextBox_Flow_Current_20"
        Me.TextBox_Flow_Current_20.Size = New System.Drawing.Size(56, 21)
        Me.TextBox_Flow_Current_20.TabIndex = 936
        Me.TextBox_Flow_Current_20.Text = "5.11"
        '
        'TextBox_Flow_Voltage_1
        '
        Me.TextBox_Flow_Voltage_1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Flow_Voltage_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Voltage_1.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Flow_Voltage_1.Location = New System.Drawing.Point(139, 104)
        Me.TextBox_Flow_Voltage_1.Name = "TextBox_Flow_Voltage_1"
        Me.TextBox_Flow_Voltage_1.Size = New System.Drawing.Size(60, 21)
        Me.TextBox_Flow_Voltage_1.TabIndex = 934
        Me.TextBox_Flow_Voltage_1.Text = "4095"
        Me.TextBox_Flow_Voltage_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_ADC1
        '
        Me.TextBox_ADC1.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_ADC1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_ADC1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ADC1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_ADC1.Location = New System.Drawing.Point(23, 136)
        Me.TextBox_ADC1.Name = "TextBox_ADC1"
        Me.TextBox_ADC1.ReadOnly = True
        Me.TextBox_ADC1.Size = New System.Drawing.Size(64, 16)
        Me.TextBox_ADC1.TabIndex = 931
        Me.TextBox_ADC1.Text = "1234"
        Me.TextBox_ADC1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Flow_Current_4
        '
        Me.TextBox_Flow_Current_4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox_Flow_Current_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Flow_Current_4.ForeColor = System.Drawing.Color.DarkGreen
        Me.TextBox_Flow_Current_4.Location = New System.Drawing.Point(287, 152)
        Me.TextBox_Flow_Current_4.Name = "TextBox_Flow_Current_4"
        Me.TextBox_Flow_Current_4.Size = New System.Drawing.Size(56, 21)
        Me.TextBox_Flow_Current_4.TabIndex = 935
        Me.TextBox_Flow_Current_4.Text = "0"
        '
        'Button_Flow_10
        '
        Me.Button_Flow_10.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Flow_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Flow_10.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Flow_10.Location = New System.Drawing.Point(123, 132)
        Me.Button_Flow_10.Name = "Button_Flow_10"
        Me.Button_Flow_10.Size = New System.Drawing.Size(16, 24)
        Me.Button_Flow_10.TabIndex = 940
        Me.Button_Flow_10.Text = ">"
        Me.Button_Flow_10.UseVisualStyleBackColor = False
        '
        'Button_Flow_1
        '
        Me.Button_Flow_1.BackColor = System.Drawing.Color.Gainsboro
        Me.Button_Flow_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Flow_1.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Button_Flow_1.Location = New System.Drawing.Point(123, 104)
        Me.Button_Flow_1.Name = "Button_Flow_1"
        Me.Button_Flow_1.Size = New System.Drawing.Size(16, 24)
        Me.Button_Flow_1.TabIndex = 939
        Me.Button_Flow_1.Text = ">"
        Me.Button_Flow_1.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Honeydew
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(23, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(64, 16)
        Me.Label29.TabIndex = 932
        Me.Label29.Text = "Value"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Honeydew
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(23, 104)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(64, 16)
        Me.Label30.TabIndex = 933
        Me.Label30.Text = "Current"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_Current
        '
        Me.Label_Flow_Current.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Current.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Flow_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Current.ForeColor = System.Drawing.Color.White
        Me.Label_Flow_Current.Location = New System.Drawing.Point(287, 136)
        Me.Label_Flow_Current.Name = "Label_Flow_Current"
        Me.Label_Flow_Current.Size = New System.Drawing.Size(56, 16)
        Me.Label_Flow_Current.TabIndex = 929
        Me.Label_Flow_Current.Text = "Current"
        Me.Label_Flow_Current.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_Voltage
        '
        Me.Label_Flow_Voltage.BackColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Voltage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Voltage.ForeColor = System.Drawing.Color.White
        Me.Label_Flow_Voltage.Location = New System.Drawing.Point(139, 88)
        Me.Label_Flow_Voltage.Name = "Label_Flow_Voltage"
        Me.Label_Flow_Voltage.Size = New System.Drawing.Size(60, 16)
        Me.Label_Flow_Voltage.TabIndex = 930
        Me.Label_Flow_Voltage.Text = "Voltage"
        Me.Label_Flow_Voltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_V_HI
        '
        Me.Label_Flow_V_HI.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Flow_V_HI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_V_HI.ForeColor = System.Drawing.Color.Black
        Me.Label_Flow_V_HI.Location = New System.Drawing.Point(90, 132)
        Me.Label_Flow_V_HI.Name = "Label_Flow_V_HI"
        Me.Label_Flow_V_HI.Size = New System.Drawing.Size(32, 23)
        Me.Label_Flow_V_HI.TabIndex = 938
        Me.Label_Flow_V_HI.Text = "10V"
        Me.Label_Flow_V_HI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Flow_V_LO
        '
        Me.Label_Flow_V_LO.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Flow_V_LO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_V_LO.ForeColor = System.Drawing.Color.Black
        Me.Label_Flow_V_LO.Location = New System.Drawing.Point(90, 104)
        Me.Label_Flow_V_LO.Name = "Label_Flow_V_LO"
        Me.Label_Flow_V_LO.Size = New System.Drawing.Size(32, 23)
        Me.Label_Flow_V_LO.TabIndex = 937
        Me.Label_Flow_V_LO.Text = "0V"
        Me.Label_Flow_V_LO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Relay_Change
        '
        Me.Button_Relay_Change.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button_Relay_Change.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Relay_Change.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Relay_Change.Location = New System.Drawing.Point(164, 29)
        Me.Button_Relay_Change.Name = "Button_Relay_Change"
        Me.Button_Relay_Change.Size = New System.Drawing.Size(108, 25)
        Me.Button_Relay_Change.TabIndex = 928
        Me.Button_Relay_Change.Text = "<-- Change Mode"
        Me.Button_Relay_Change.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.PaleGreen
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.Black
        Me.GroupBox1.Location = New System.Drawing.Point(19, 18)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(324, 21)
        Me.GroupBox1.TabIndex = 925
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "External Inputs"
        '
        'Button_Exit
        '
        Me.Button_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.ForeColor = System.Drawing.Color.Green
        Me.Button_Exit.Location = New System.Drawing.Point(743, 388)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(104, 25)
        Me.Button_Exit.TabIndex = 834
        Me.Button_Exit.Text = "Accept"
        Me.Button_Exit.UseVisualStyleBackColor = False
        '
        'Timer_Cal2
        '
        Me.Timer_Cal2.Enabled = True
        Me.Timer_Cal2.Interval = 330
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Honeydew
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label33.Location = New System.Drawing.Point(14, 66)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(88, 37)
        Me.Label33.TabIndex = 968
        Me.Label33.Text = "External Input 1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Honeydew
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(84, 11)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(88, 23)
        Me.Label37.TabIndex = 970
        Me.Label37.Text = "Input Type"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(81, 178)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 1)
        Me.Panel1.TabIndex = 971
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Location = New System.Drawing.Point(81, 63)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 1)
        Me.Panel2.TabIndex = 973
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
        Me.dlgOpenFile.FilterIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Honeydew
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label1.Location = New System.Drawing.Point(12, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 37)
        Me.Label1.TabIndex = 1044
        Me.Label1.Text = "External Input 2"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Location = New System.Drawing.Point(81, 294)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 1)
        Me.Panel3.TabIndex = 1045
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Honeydew
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.TextBox_Remote_Paused)
        Me.Panel4.Controls.Add(Me.TextBox_Water)
        Me.Panel4.Controls.Add(Me.Label5)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.Button_Relay_Change)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.Panel1)
        Me.Panel4.Controls.Add(Me.Label_Ext_Input_Type)
        Me.Panel4.Controls.Add(Me.Label37)
        Me.Panel4.Controls.Add(Me.Label33)
        Me.Panel4.Controls.Add(Me.TextBox_MAC_Voltage_10)
        Me.Panel4.Controls.Add(Me.Button_MAC_20)
        Me.Panel4.Controls.Add(Me.Button_MAC_4)
        Me.Panel4.Controls.Add(Me.Label_Most_C_HI)
        Me.Panel4.Controls.Add(Me.Label_Most_C_LO)
        Me.Panel4.Controls.Add(Me.TextBox_MAC_Voltage_1)
        Me.Panel4.Controls.Add(Me.TextBox_ADC2)
        Me.Panel4.Controls.Add(Me.Button_MAC_10)
        Me.Panel4.Controls.Add(Me.Button_MAC_1)
        Me.Panel4.Controls.Add(Me.Label3)
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Controls.Add(Me.Label_MAC_Voltage)
        Me.Panel4.Controls.Add(Me.Label_Most_V_HI)
        Me.Panel4.Controls.Add(Me.Label_Most_V_LO)
        Me.Panel4.Controls.Add(Me.TextBox_Flow_Voltage_10)
        Me.Panel4.Controls.Add(Me.Button_Flow_20)
        Me.Panel4.Controls.Add(Me.Button_Flow_4)
        Me.Panel4.Controls.Add(Me.Label_Flow_C_HI)
        Me.Panel4.Controls.Add(Me.Label_Flow_C_LO)
        Me.Panel4.Controls.Add(Me.TextBox_Flow_Voltage_1)
        Me.Panel4.Controls.Add(Me.TextBox_ADC1)
        Me.Panel4.Controls.Add(Me.Button_Flow_10)
        Me.Panel4.Controls.Add(Me.Button_Flow_1)
        Me.Panel4.Controls.Add(Me.Label29)
        Me.Panel4.Controls.Add(Me.Label30)
        Me.Panel4.Controls.Add(Me.Label_Flow_Voltage)
        Me.Panel4.Controls.Add(Me.Label_Flow_V_HI)
        Me.Panel4.Controls.Add(Me.Label_Flow_V_LO)
        Me.Panel4.Location = New System.Drawing.Point(19, 29)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(324, 410)
        Me.Panel4.TabIndex = 1046
        '
        'TextBox_Remote_Paused
        '
        Me.TextBox_Remote_Paused.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_Remote_Paused.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Remote_Paused.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Remote_Paused.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Remote_Paused.Location = New System.Drawing.Point(161, 352)
        Me.TextBox_Remote_Paused.Name = "TextBox_Remote_Paused"
        Me.TextBox_Remote_Paused.ReadOnly = True
        Me.TextBox_Remote_Paused.Size = New System.Drawing.Size(64, 16)
        Me.TextBox_Remote_Paused.TabIndex = 1049
        Me.TextBox_Remote_Paused.Text = "1234"
        '
        'TextBox_Water
        '
        Me.TextBox_Water.BackColor = System.Drawing.Color.Honeydew
        Me.TextBox_Water.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox_Water.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Water.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.TextBox_Water.Location = New System.Drawing.Point(161, 322)
        Me.TextBox_Water.Name = "TextBox_Water"
        Me.TextBox_Water.ReadOnly = True
        Me.TextBox_Water.Size = New System.Drawing.Size(64, 16)
        Me.TextBox_Water.TabIndex = 1048
        Me.TextBox_Water.Text = "1234"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Honeydew
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label5.Location = New System.Drawing.Point(11, 348)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(148, 23)
        Me.Label5.TabIndex = 1047
        Me.Label5.Text = "Remote Paused:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Honeydew
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label2.Location = New System.Drawing.Point(11, 316)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 23)
        Me.Label2.TabIndex = 1046
        Me.Label2.Text = "Water Detector:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Save_Filter
        '
        Me.Button_Save_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save_Filter.ForeColor = System.Drawing.Color.Red
        Me.Button_Save_Filter.Location = New System.Drawing.Point(788, 309)
        Me.Button_Save_Filter.Name = "Button_Save_Filter"
        Me.Button_Save_Filter.Size = New System.Drawing.Size(51, 25)
        Me.Button_Save_Filter.TabIndex = 1140
        Me.Button_Save_Filter.Text = "Save"
        Me.Button_Save_Filter.UseVisualStyleBackColor = True
        '
        'Button_Load_Filter
        '
        Me.Button_Load_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Load_Filter.ForeColor = System.Drawing.Color.Red
        Me.Button_Load_Filter.Location = New System.Drawing.Point(731, 309)
        Me.Button_Load_Filter.Name = "Button_Load_Filter"
        Me.Button_Load_Filter.Size = New System.Drawing.Size(51, 25)
        Me.Button_Load_Filter.TabIndex = 1139
        Me.Button_Load_Filter.Text = "Load"
        Me.Button_Load_Filter.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(720, 80)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(60, 15)
        Me.Label6.TabIndex = 1138
        Me.Label6.Text = "Delta (°C)"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(778, 79)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 15)
        Me.Label7.TabIndex = 1137
        Me.Label7.Text = "Max % Pwr"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(762, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 17)
        Me.Label8.TabIndex = 1136
        Me.Label8.Text = "Filter"
        '
        'TextBox_Filter_Pwr_8
        '
        Me.TextBox_Filter_Pwr_8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_8.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_8.Location = New System.Drawing.Point(799, 279)
        Me.TextBox_Filter_Pwr_8.MaxLength = 2
        Me.TextBox_Filter_Pwr_8.Name = "TextBox_Filter_Pwr_8"
        Me.TextBox_Filter_Pwr_8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_8.TabIndex = 1135
        Me.TextBox_Filter_Pwr_8.Text = "99"
        Me.TextBox_Filter_Pwr_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_8
        '
        Me.TextBox_Filter_Dif_8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_8.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_8.Location = New System.Drawing.Point(734, 279)
        Me.TextBox_Filter_Dif_8.MaxLength = 3
        Me.TextBox_Filter_Dif_8.Name = "TextBox_Filter_Dif_8"
        Me.TextBox_Filter_Dif_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_8.TabIndex = 1134
        Me.TextBox_Filter_Dif_8.Text = "100"
        Me.TextBox_Filter_Dif_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Pwr_7
        '
        Me.TextBox_Filter_Pwr_7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_7.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_7.Location = New System.Drawing.Point(799, 254)
        Me.TextBox_Filter_Pwr_7.MaxLength = 2
        Me.TextBox_Filter_Pwr_7.Name = "TextBox_Filter_Pwr_7"
        Me.TextBox_Filter_Pwr_7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_7.TabIndex = 1133
        Me.TextBox_Filter_Pwr_7.Text = "80"
        Me.TextBox_Filter_Pwr_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_7
        '
        Me.TextBox_Filter_Dif_7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_7.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_7.Location = New System.Drawing.Point(734, 254)
        Me.TextBox_Filter_Dif_7.MaxLength = 2
        Me.TextBox_Filter_Dif_7.Name = "TextBox_Filter_Dif_7"
        Me.TextBox_Filter_Dif_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_7.TabIndex = 1132
        Me.TextBox_Filter_Dif_7.Text = "80"
        Me.TextBox_Filter_Dif_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Pwr_6
        '
        Me.TextBox_Filter_Pwr_6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_6.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_6.Location = New System.Drawing.Point(799, 228)
        Me.TextBox_Filter_Pwr_6.MaxLength = 2
        Me.TextBox_Filter_Pwr_6.Name = "TextBox_Filter_Pwr_6"
        Me.TextBox_Filter_Pwr_6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_6.TabIndex = 1131
        Me.TextBox_Filter_Pwr_6.Tag = "75"
        Me.TextBox_Filter_Pwr_6.Text = "70"
        Me.TextBox_Filter_Pwr_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_6
        '
        Me.TextBox_Filter_Dif_6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_6.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_6.Location = New System.Drawing.Point(734, 228)
        Me.TextBox_Filter_Dif_6.MaxLength = 2
        Me.TextBox_Filter_Dif_6.Name = "TextBox_Filter_Dif_6"
        Me.TextBox_Filter_Dif_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_6.TabIndex = 1130
        Me.TextBox_Filter_Dif_6.Text = "50"
        Me.TextBox_Filter_Dif_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Pwr_5
        '
        Me.TextBox_Filter_Pwr_5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_5.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_5.Location = New System.Drawing.Point(799, 202)
        Me.TextBox_Filter_Pwr_5.MaxLength = 2
        Me.TextBox_Filter_Pwr_5.Name = "TextBox_Filter_Pwr_5"
        Me.TextBox_Filter_Pwr_5.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_5.TabIndex = 1129
        Me.TextBox_Filter_Pwr_5.Tag = "70"
        Me.TextBox_Filter_Pwr_5.Text = "65"
        Me.TextBox_Filter_Pwr_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_5
        '
        Me.TextBox_Filter_Dif_5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_5.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_5.Location = New System.Drawing.Point(734, 202)
        Me.TextBox_Filter_Dif_5.MaxLength = 2
        Me.TextBox_Filter_Dif_5.Name = "TextBox_Filter_Dif_5"
        Me.TextBox_Filter_Dif_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_5.TabIndex = 1128
        Me.TextBox_Filter_Dif_5.Text = "25"
        Me.TextBox_Filter_Dif_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Pwr_4
        '
        Me.TextBox_Filter_Pwr_4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_4.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_4.Location = New System.Drawing.Point(799, 175)
        Me.TextBox_Filter_Pwr_4.MaxLength = 2
        Me.TextBox_Filter_Pwr_4.Name = "TextBox_Filter_Pwr_4"
        Me.TextBox_Filter_Pwr_4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_4.TabIndex = 1127
        Me.TextBox_Filter_Pwr_4.Tag = "65"
        Me.TextBox_Filter_Pwr_4.Text = "60"
        Me.TextBox_Filter_Pwr_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_4
        '
        Me.TextBox_Filter_Dif_4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_4.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_4.Location = New System.Drawing.Point(734, 175)
        Me.TextBox_Filter_Dif_4.MaxLength = 2
        Me.TextBox_Filter_Dif_4.Name = "TextBox_Filter_Dif_4"
        Me.TextBox_Filter_Dif_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_4.TabIndex = 1126
        Me.TextBox_Filter_Dif_4.Text = "15"
        Me.TextBox_Filter_Dif_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Pwr_3
        '
        Me.TextBox_Filter_Pwr_3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_3.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_3.Location = New System.Drawing.Point(799, 150)
        Me.TextBox_Filter_Pwr_3.MaxLength = 2
        Me.TextBox_Filter_Pwr_3.Name = "TextBox_Filter_Pwr_3"
        Me.TextBox_Filter_Pwr_3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_3.TabIndex = 1125
        Me.TextBox_Filter_Pwr_3.Text = "40"
        Me.TextBox_Filter_Pwr_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_3
        '
        Me.TextBox_Filter_Dif_3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_3.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_3.Location = New System.Drawing.Point(734, 150)
        Me.TextBox_Filter_Dif_3.MaxLength = 2
        Me.TextBox_Filter_Dif_3.Name = "TextBox_Filter_Dif_3"
        Me.TextBox_Filter_Dif_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_3.TabIndex = 1124
        Me.TextBox_Filter_Dif_3.Text = "10"
        Me.TextBox_Filter_Dif_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Pwr_2
        '
        Me.TextBox_Filter_Pwr_2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_2.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_2.Location = New System.Drawing.Point(799, 124)
        Me.TextBox_Filter_Pwr_2.MaxLength = 2
        Me.TextBox_Filter_Pwr_2.Name = "TextBox_Filter_Pwr_2"
        Me.TextBox_Filter_Pwr_2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_2.TabIndex = 1123
        Me.TextBox_Filter_Pwr_2.Tag = "20"
        Me.TextBox_Filter_Pwr_2.Text = "25"
        Me.TextBox_Filter_Pwr_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_2
        '
        Me.TextBox_Filter_Dif_2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_2.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_2.Location = New System.Drawing.Point(734, 124)
        Me.TextBox_Filter_Dif_2.MaxLength = 2
        Me.TextBox_Filter_Dif_2.Name = "TextBox_Filter_Dif_2"
        Me.TextBox_Filter_Dif_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_2.TabIndex = 1122
        Me.TextBox_Filter_Dif_2.Text = "5"
        Me.TextBox_Filter_Dif_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Pwr_1
        '
        Me.TextBox_Filter_Pwr_1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Pwr_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Pwr_1.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Pwr_1.Location = New System.Drawing.Point(799, 98)
        Me.TextBox_Filter_Pwr_1.MaxLength = 2
        Me.TextBox_Filter_Pwr_1.Name = "TextBox_Filter_Pwr_1"
        Me.TextBox_Filter_Pwr_1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Filter_Pwr_1.TabIndex = 1121
        Me.TextBox_Filter_Pwr_1.Text = "10"
        Me.TextBox_Filter_Pwr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Dif_1
        '
        Me.TextBox_Filter_Dif_1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Filter_Dif_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Filter_Dif_1.ForeColor = System.Drawing.Color.Red
        Me.TextBox_Filter_Dif_1.Location = New System.Drawing.Point(734, 98)
        Me.TextBox_Filter_Dif_1.MaxLength = 2
        Me.TextBox_Filter_Dif_1.Name = "TextBox_Filter_Dif_1"
        Me.TextBox_Filter_Dif_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Filter_Dif_1.TabIndex = 1120
        Me.TextBox_Filter_Dif_1.Text = "2"
        Me.TextBox_Filter_Dif_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Save_Oven
        '
        Me.Button_Save_Oven.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save_Oven.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Button_Save_Oven.Location = New System.Drawing.Point(651, 309)
        Me.Button_Save_Oven.Name = "Button_Save_Oven"
        Me.Button_Save_Oven.Size = New System.Drawing.Size(51, 25)
        Me.Button_Save_Oven.TabIndex = 1119
        Me.Button_Save_Oven.Text = "Save"
        Me.Button_Save_Oven.UseVisualStyleBackColor = True
        '
        'Button_Load_Oven
        '
        Me.Button_Load_Oven.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Load_Oven.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Button_Load_Oven.Location = New System.Drawing.Point(594, 309)
        Me.Button_Load_Oven.Name = "Button_Load_Oven"
        Me.Button_Load_Oven.Size = New System.Drawing.Size(51, 25)
        Me.Button_Load_Oven.TabIndex = 1118
        Me.Button_Load_Oven.Text = "Load"
        Me.Button_Load_Oven.UseVisualStyleBackColor = True
        '
        'Button_Save_Probe
        '
        Me.Button_Save_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save_Probe.ForeColor = System.Drawing.Color.Brown
        Me.Button_Save_Probe.Location = New System.Drawing.Point(478, 309)
        Me.Button_Save_Probe.Name = "Button_Save_Probe"
        Me.Button_Save_Probe.Size = New System.Drawing.Size(51, 25)
        Me.Button_Save_Probe.TabIndex = 1117
        Me.Button_Save_Probe.Text = "Save"
        Me.Button_Save_Probe.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Pink
        Me.GroupBox3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(367, 18)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(505, 21)
        Me.GroupBox3.TabIndex = 1115
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Heaters Proportional Adj. (max % Power)"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(583, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(60, 15)
        Me.Label9.TabIndex = 1098
        Me.Label9.Text = "Delta (°C)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(411, 79)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 15)
        Me.Label10.TabIndex = 1097
        Me.Label10.Text = "Delta (°C)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(641, 79)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(69, 15)
        Me.Label11.TabIndex = 1096
        Me.Label11.Text = "Max % Pwr"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(475, 79)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(69, 15)
        Me.Label12.TabIndex = 1095
        Me.Label12.Text = "Max % Pwr"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.Label13.Location = New System.Drawing.Point(628, 57)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(46, 17)
        Me.Label13.TabIndex = 1094
        Me.Label13.Text = "Oven"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.LavenderBlush
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Brown
        Me.Label14.Location = New System.Drawing.Point(452, 57)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(51, 17)
        Me.Label14.TabIndex = 1061
        Me.Label14.Text = "Probe"
        '
        'Button_Load_Probe
        '
        Me.Button_Load_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Load_Probe.ForeColor = System.Drawing.Color.Brown
        Me.Button_Load_Probe.Location = New System.Drawing.Point(415, 309)
        Me.Button_Load_Probe.Name = "Button_Load_Probe"
        Me.Button_Load_Probe.Size = New System.Drawing.Size(51, 25)
        Me.Button_Load_Probe.TabIndex = 1116
        Me.Button_Load_Probe.Text = "Load"
        Me.Button_Load_Probe.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(389, 281)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(16, 17)
        Me.Label15.TabIndex = 1114
        Me.Label15.Text = "8"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(389, 231)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(16, 17)
        Me.Label16.TabIndex = 1113
        Me.Label16.Text = "6"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(389, 177)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 17)
        Me.Label17.TabIndex = 1112
        Me.Label17.Text = "4"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(389, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(16, 17)
        Me.Label18.TabIndex = 1111
        Me.Label18.Text = "2"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.MistyRose
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(389, 256)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 17)
        Me.Label19.TabIndex = 1110
        Me.Label19.Text = "7"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.MistyRose
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(389, 203)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 17)
        Me.Label20.TabIndex = 1109
        Me.Label20.Text = "5"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.MistyRose
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(389, 152)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 17)
        Me.Label21.TabIndex = 1108
        Me.Label21.Text = "3"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.MistyRose
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!)
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(389, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 17)
        Me.Label22.TabIndex = 1107
        Me.Label22.Text = "1"
        '
        'TextBox_Probe_Pwr_8
        '
        Me.TextBox_Probe_Pwr_8.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_8.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_8.Location = New System.Drawing.Point(492, 278)
        Me.TextBox_Probe_Pwr_8.Name = "TextBox_Probe_Pwr_8"
        Me.TextBox_Probe_Pwr_8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_8.TabIndex = 1093
        Me.TextBox_Probe_Pwr_8.Text = "99"
        Me.TextBox_Probe_Pwr_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Probe_Pwr_8.WordWrap = False
        '
        'TextBox_Probe_Dif_8
        '
        Me.TextBox_Probe_Dif_8.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_8.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_8.Location = New System.Drawing.Point(421, 278)
        Me.TextBox_Probe_Dif_8.MaxLength = 3
        Me.TextBox_Probe_Dif_8.Name = "TextBox_Probe_Dif_8"
        Me.TextBox_Probe_Dif_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_8.TabIndex = 1092
        Me.TextBox_Probe_Dif_8.Text = "100"
        Me.TextBox_Probe_Dif_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Pwr_7
        '
        Me.TextBox_Probe_Pwr_7.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_7.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_7.Location = New System.Drawing.Point(492, 253)
        Me.TextBox_Probe_Pwr_7.MaxLength = 2
        Me.TextBox_Probe_Pwr_7.Name = "TextBox_Probe_Pwr_7"
        Me.TextBox_Probe_Pwr_7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_7.TabIndex = 1091
        Me.TextBox_Probe_Pwr_7.Text = "80"
        Me.TextBox_Probe_Pwr_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Dif_7
        '
        Me.TextBox_Probe_Dif_7.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_7.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_7.Location = New System.Drawing.Point(421, 253)
        Me.TextBox_Probe_Dif_7.MaxLength = 2
        Me.TextBox_Probe_Dif_7.Name = "TextBox_Probe_Dif_7"
        Me.TextBox_Probe_Dif_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_7.TabIndex = 1090
        Me.TextBox_Probe_Dif_7.Text = "80"
        Me.TextBox_Probe_Dif_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Pwr_6
        '
        Me.TextBox_Probe_Pwr_6.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_6.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_6.Location = New System.Drawing.Point(492, 227)
        Me.TextBox_Probe_Pwr_6.MaxLength = 2
        Me.TextBox_Probe_Pwr_6.Name = "TextBox_Probe_Pwr_6"
        Me.TextBox_Probe_Pwr_6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_6.TabIndex = 1089
        Me.TextBox_Probe_Pwr_6.Tag = "75"
        Me.TextBox_Probe_Pwr_6.Text = "70"
        Me.TextBox_Probe_Pwr_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Dif_6
        '
        Me.TextBox_Probe_Dif_6.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_6.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_6.Location = New System.Drawing.Point(421, 227)
        Me.TextBox_Probe_Dif_6.MaxLength = 2
        Me.TextBox_Probe_Dif_6.Name = "TextBox_Probe_Dif_6"
        Me.TextBox_Probe_Dif_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_6.TabIndex = 1088
        Me.TextBox_Probe_Dif_6.Text = "50"
        Me.TextBox_Probe_Dif_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Pwr_5
        '
        Me.TextBox_Probe_Pwr_5.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_5.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_5.Location = New System.Drawing.Point(492, 201)
        Me.TextBox_Probe_Pwr_5.MaxLength = 2
        Me.TextBox_Probe_Pwr_5.Name = "TextBox_Probe_Pwr_5"
        Me.TextBox_Probe_Pwr_5.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_5.TabIndex = 1087
        Me.TextBox_Probe_Pwr_5.Tag = "70"
        Me.TextBox_Probe_Pwr_5.Text = "65"
        Me.TextBox_Probe_Pwr_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Dif_5
        '
        Me.TextBox_Probe_Dif_5.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_5.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_5.Location = New System.Drawing.Point(421, 201)
        Me.TextBox_Probe_Dif_5.MaxLength = 2
        Me.TextBox_Probe_Dif_5.Name = "TextBox_Probe_Dif_5"
        Me.TextBox_Probe_Dif_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_5.TabIndex = 1086
        Me.TextBox_Probe_Dif_5.Text = "25"
        Me.TextBox_Probe_Dif_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Pwr_4
        '
        Me.TextBox_Probe_Pwr_4.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_4.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_4.Location = New System.Drawing.Point(492, 174)
        Me.TextBox_Probe_Pwr_4.MaxLength = 2
        Me.TextBox_Probe_Pwr_4.Name = "TextBox_Probe_Pwr_4"
        Me.TextBox_Probe_Pwr_4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_4.TabIndex = 1085
        Me.TextBox_Probe_Pwr_4.Tag = "65"
        Me.TextBox_Probe_Pwr_4.Text = "60"
        Me.TextBox_Probe_Pwr_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Dif_4
        '
        Me.TextBox_Probe_Dif_4.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_4.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_4.Location = New System.Drawing.Point(421, 174)
        Me.TextBox_Probe_Dif_4.MaxLength = 2
        Me.TextBox_Probe_Dif_4.Name = "TextBox_Probe_Dif_4"
        Me.TextBox_Probe_Dif_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_4.TabIndex = 1084
        Me.TextBox_Probe_Dif_4.Text = "15"
        Me.TextBox_Probe_Dif_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Pwr_3
        '
        Me.TextBox_Probe_Pwr_3.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_3.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_3.Location = New System.Drawing.Point(492, 149)
        Me.TextBox_Probe_Pwr_3.MaxLength = 2
        Me.TextBox_Probe_Pwr_3.Name = "TextBox_Probe_Pwr_3"
        Me.TextBox_Probe_Pwr_3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_3.TabIndex = 1083
        Me.TextBox_Probe_Pwr_3.Text = "40"
        Me.TextBox_Probe_Pwr_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Dif_3
        '
        Me.TextBox_Probe_Dif_3.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_3.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_3.Location = New System.Drawing.Point(421, 149)
        Me.TextBox_Probe_Dif_3.MaxLength = 2
        Me.TextBox_Probe_Dif_3.Name = "TextBox_Probe_Dif_3"
        Me.TextBox_Probe_Dif_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_3.TabIndex = 1082
        Me.TextBox_Probe_Dif_3.Text = "10"
        Me.TextBox_Probe_Dif_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Pwr_2
        '
        Me.TextBox_Probe_Pwr_2.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_2.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_2.Location = New System.Drawing.Point(492, 123)
        Me.TextBox_Probe_Pwr_2.MaxLength = 2
        Me.TextBox_Probe_Pwr_2.Name = "TextBox_Probe_Pwr_2"
        Me.TextBox_Probe_Pwr_2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_2.TabIndex = 1081
        Me.TextBox_Probe_Pwr_2.Tag = "20"
        Me.TextBox_Probe_Pwr_2.Text = "25"
        Me.TextBox_Probe_Pwr_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Dif_2
        '
        Me.TextBox_Probe_Dif_2.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_2.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_2.Location = New System.Drawing.Point(421, 123)
        Me.TextBox_Probe_Dif_2.MaxLength = 2
        Me.TextBox_Probe_Dif_2.Name = "TextBox_Probe_Dif_2"
        Me.TextBox_Probe_Dif_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_2.TabIndex = 1080
        Me.TextBox_Probe_Dif_2.Text = "5"
        Me.TextBox_Probe_Dif_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Pwr_1
        '
        Me.TextBox_Probe_Pwr_1.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Pwr_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Pwr_1.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Pwr_1.Location = New System.Drawing.Point(492, 97)
        Me.TextBox_Probe_Pwr_1.MaxLength = 2
        Me.TextBox_Probe_Pwr_1.Name = "TextBox_Probe_Pwr_1"
        Me.TextBox_Probe_Pwr_1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Probe_Pwr_1.TabIndex = 1079
        Me.TextBox_Probe_Pwr_1.Text = "10"
        Me.TextBox_Probe_Pwr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Dif_1
        '
        Me.TextBox_Probe_Dif_1.BackColor = System.Drawing.Color.White
        Me.TextBox_Probe_Dif_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Probe_Dif_1.ForeColor = System.Drawing.Color.Brown
        Me.TextBox_Probe_Dif_1.Location = New System.Drawing.Point(421, 97)
        Me.TextBox_Probe_Dif_1.MaxLength = 2
        Me.TextBox_Probe_Dif_1.Name = "TextBox_Probe_Dif_1"
        Me.TextBox_Probe_Dif_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Probe_Dif_1.TabIndex = 1078
        Me.TextBox_Probe_Dif_1.Text = "2"
        Me.TextBox_Probe_Dif_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_8
        '
        Me.TextBox_Oven_Pwr_8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_8.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_8.Location = New System.Drawing.Point(661, 278)
        Me.TextBox_Oven_Pwr_8.MaxLength = 2
        Me.TextBox_Oven_Pwr_8.Name = "TextBox_Oven_Pwr_8"
        Me.TextBox_Oven_Pwr_8.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_8.TabIndex = 1077
        Me.TextBox_Oven_Pwr_8.Text = "99"
        Me.TextBox_Oven_Pwr_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_8
        '
        Me.TextBox_Oven_Dif_8.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_8.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_8.Location = New System.Drawing.Point(596, 278)
        Me.TextBox_Oven_Dif_8.MaxLength = 3
        Me.TextBox_Oven_Dif_8.Name = "TextBox_Oven_Dif_8"
        Me.TextBox_Oven_Dif_8.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_8.TabIndex = 1076
        Me.TextBox_Oven_Dif_8.Text = "100"
        Me.TextBox_Oven_Dif_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_7
        '
        Me.TextBox_Oven_Pwr_7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_7.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_7.Location = New System.Drawing.Point(661, 253)
        Me.TextBox_Oven_Pwr_7.MaxLength = 2
        Me.TextBox_Oven_Pwr_7.Name = "TextBox_Oven_Pwr_7"
        Me.TextBox_Oven_Pwr_7.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_7.TabIndex = 1075
        Me.TextBox_Oven_Pwr_7.Text = "80"
        Me.TextBox_Oven_Pwr_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_7
        '
        Me.TextBox_Oven_Dif_7.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_7.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_7.Location = New System.Drawing.Point(596, 253)
        Me.TextBox_Oven_Dif_7.MaxLength = 2
        Me.TextBox_Oven_Dif_7.Name = "TextBox_Oven_Dif_7"
        Me.TextBox_Oven_Dif_7.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_7.TabIndex = 1074
        Me.TextBox_Oven_Dif_7.Text = "80"
        Me.TextBox_Oven_Dif_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_6
        '
        Me.TextBox_Oven_Pwr_6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_6.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_6.Location = New System.Drawing.Point(661, 227)
        Me.TextBox_Oven_Pwr_6.MaxLength = 2
        Me.TextBox_Oven_Pwr_6.Name = "TextBox_Oven_Pwr_6"
        Me.TextBox_Oven_Pwr_6.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_6.TabIndex = 1073
        Me.TextBox_Oven_Pwr_6.Tag = "75"
        Me.TextBox_Oven_Pwr_6.Text = "70"
        Me.TextBox_Oven_Pwr_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_6
        '
        Me.TextBox_Oven_Dif_6.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_6.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_6.Location = New System.Drawing.Point(596, 227)
        Me.TextBox_Oven_Dif_6.MaxLength = 2
        Me.TextBox_Oven_Dif_6.Name = "TextBox_Oven_Dif_6"
        Me.TextBox_Oven_Dif_6.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_6.TabIndex = 1072
        Me.TextBox_Oven_Dif_6.Text = "50"
        Me.TextBox_Oven_Dif_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_5
        '
        Me.TextBox_Oven_Pwr_5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_5.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_5.Location = New System.Drawing.Point(661, 201)
        Me.TextBox_Oven_Pwr_5.MaxLength = 2
        Me.TextBox_Oven_Pwr_5.Name = "TextBox_Oven_Pwr_5"
        Me.TextBox_Oven_Pwr_5.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_5.TabIndex = 1071
        Me.TextBox_Oven_Pwr_5.Tag = "70"
        Me.TextBox_Oven_Pwr_5.Text = "65"
        Me.TextBox_Oven_Pwr_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_5
        '
        Me.TextBox_Oven_Dif_5.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_5.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_5.Location = New System.Drawing.Point(596, 201)
        Me.TextBox_Oven_Dif_5.MaxLength = 2
        Me.TextBox_Oven_Dif_5.Name = "TextBox_Oven_Dif_5"
        Me.TextBox_Oven_Dif_5.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_5.TabIndex = 1070
        Me.TextBox_Oven_Dif_5.Text = "25"
        Me.TextBox_Oven_Dif_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_4
        '
        Me.TextBox_Oven_Pwr_4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_4.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_4.Location = New System.Drawing.Point(661, 174)
        Me.TextBox_Oven_Pwr_4.MaxLength = 2
        Me.TextBox_Oven_Pwr_4.Name = "TextBox_Oven_Pwr_4"
        Me.TextBox_Oven_Pwr_4.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_4.TabIndex = 1069
        Me.TextBox_Oven_Pwr_4.Tag = "65"
        Me.TextBox_Oven_Pwr_4.Text = "60"
        Me.TextBox_Oven_Pwr_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_4
        '
        Me.TextBox_Oven_Dif_4.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_4.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_4.Location = New System.Drawing.Point(596, 174)
        Me.TextBox_Oven_Dif_4.MaxLength = 2
        Me.TextBox_Oven_Dif_4.Name = "TextBox_Oven_Dif_4"
        Me.TextBox_Oven_Dif_4.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_4.TabIndex = 1068
        Me.TextBox_Oven_Dif_4.Text = "15"
        Me.TextBox_Oven_Dif_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_3
        '
        Me.TextBox_Oven_Pwr_3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_3.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_3.Location = New System.Drawing.Point(661, 149)
        Me.TextBox_Oven_Pwr_3.MaxLength = 2
        Me.TextBox_Oven_Pwr_3.Name = "TextBox_Oven_Pwr_3"
        Me.TextBox_Oven_Pwr_3.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_3.TabIndex = 1067
        Me.TextBox_Oven_Pwr_3.Text = "40"
        Me.TextBox_Oven_Pwr_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_3
        '
        Me.TextBox_Oven_Dif_3.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_3.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_3.Location = New System.Drawing.Point(596, 149)
        Me.TextBox_Oven_Dif_3.MaxLength = 2
        Me.TextBox_Oven_Dif_3.Name = "TextBox_Oven_Dif_3"
        Me.TextBox_Oven_Dif_3.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_3.TabIndex = 1066
        Me.TextBox_Oven_Dif_3.Text = "10"
        Me.TextBox_Oven_Dif_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_2
        '
        Me.TextBox_Oven_Pwr_2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_2.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_2.Location = New System.Drawing.Point(661, 123)
        Me.TextBox_Oven_Pwr_2.MaxLength = 2
        Me.TextBox_Oven_Pwr_2.Name = "TextBox_Oven_Pwr_2"
        Me.TextBox_Oven_Pwr_2.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_2.TabIndex = 1065
        Me.TextBox_Oven_Pwr_2.Tag = "20"
        Me.TextBox_Oven_Pwr_2.Text = "25"
        Me.TextBox_Oven_Pwr_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_2
        '
        Me.TextBox_Oven_Dif_2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_2.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_2.Location = New System.Drawing.Point(596, 123)
        Me.TextBox_Oven_Dif_2.MaxLength = 2
        Me.TextBox_Oven_Dif_2.Name = "TextBox_Oven_Dif_2"
        Me.TextBox_Oven_Dif_2.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_2.TabIndex = 1064
        Me.TextBox_Oven_Dif_2.Text = "5"
        Me.TextBox_Oven_Dif_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Pwr_1
        '
        Me.TextBox_Oven_Pwr_1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Pwr_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Pwr_1.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Pwr_1.Location = New System.Drawing.Point(661, 97)
        Me.TextBox_Oven_Pwr_1.MaxLength = 2
        Me.TextBox_Oven_Pwr_1.Name = "TextBox_Oven_Pwr_1"
        Me.TextBox_Oven_Pwr_1.Size = New System.Drawing.Size(30, 21)
        Me.TextBox_Oven_Pwr_1.TabIndex = 1063
        Me.TextBox_Oven_Pwr_1.Text = "10"
        Me.TextBox_Oven_Pwr_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Oven_Dif_1
        '
        Me.TextBox_Oven_Dif_1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.TextBox_Oven_Dif_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Oven_Dif_1.ForeColor = System.Drawing.Color.DarkGoldenrod
        Me.TextBox_Oven_Dif_1.Location = New System.Drawing.Point(596, 97)
        Me.TextBox_Oven_Dif_1.MaxLength = 2
        Me.TextBox_Oven_Dif_1.Name = "TextBox_Oven_Dif_1"
        Me.TextBox_Oven_Dif_1.Size = New System.Drawing.Size(40, 21)
        Me.TextBox_Oven_Dif_1.TabIndex = 1062
        Me.TextBox_Oven_Dif_1.Text = "2"
        Me.TextBox_Oven_Dif_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Name_Slot18
        '
        Me.Label_Name_Slot18.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot18.Location = New System.Drawing.Point(387, 277)
        Me.Label_Name_Slot18.Name = "Label_Name_Slot18"
        Me.Label_Name_Slot18.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot18.TabIndex = 1106
        Me.Label_Name_Slot18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot17
        '
        Me.Label_Name_Slot17.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Name_Slot17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot17.Location = New System.Drawing.Point(387, 251)
        Me.Label_Name_Slot17.Name = "Label_Name_Slot17"
        Me.Label_Name_Slot17.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot17.TabIndex = 1105
        Me.Label_Name_Slot17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot16
        '
        Me.Label_Name_Slot16.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot16.Location = New System.Drawing.Point(387, 225)
        Me.Label_Name_Slot16.Name = "Label_Name_Slot16"
        Me.Label_Name_Slot16.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot16.TabIndex = 1104
        Me.Label_Name_Slot16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot15
        '
        Me.Label_Name_Slot15.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Name_Slot15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot15.Location = New System.Drawing.Point(387, 199)
        Me.Label_Name_Slot15.Name = "Label_Name_Slot15"
        Me.Label_Name_Slot15.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot15.TabIndex = 1103
        Me.Label_Name_Slot15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot14
        '
        Me.Label_Name_Slot14.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot14.Location = New System.Drawing.Point(387, 173)
        Me.Label_Name_Slot14.Name = "Label_Name_Slot14"
        Me.Label_Name_Slot14.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot14.TabIndex = 1102
        Me.Label_Name_Slot14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot13
        '
        Me.Label_Name_Slot13.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Name_Slot13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot13.Location = New System.Drawing.Point(387, 147)
        Me.Label_Name_Slot13.Name = "Label_Name_Slot13"
        Me.Label_Name_Slot13.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot13.TabIndex = 1101
        Me.Label_Name_Slot13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot12
        '
        Me.Label_Name_Slot12.BackColor = System.Drawing.Color.White
        Me.Label_Name_Slot12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot12.Location = New System.Drawing.Point(387, 121)
        Me.Label_Name_Slot12.Name = "Label_Name_Slot12"
        Me.Label_Name_Slot12.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot12.TabIndex = 1100
        Me.Label_Name_Slot12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Name_Slot11
        '
        Me.Label_Name_Slot11.BackColor = System.Drawing.Color.MistyRose
        Me.Label_Name_Slot11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Name_Slot11.Location = New System.Drawing.Point(387, 95)
        Me.Label_Name_Slot11.Name = "Label_Name_Slot11"
        Me.Label_Name_Slot11.Size = New System.Drawing.Size(460, 24)
        Me.Label_Name_Slot11.TabIndex = 1099
        Me.Label_Name_Slot11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.LavenderBlush
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(367, 27)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(505, 330)
        Me.PictureBox3.TabIndex = 1141
        Me.PictureBox3.TabStop = False
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Yellow
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(631, 428)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 1142
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Calibrations2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(893, 463)
        Me.Controls.Add(Me.Label_Read_ONLY)
        Me.Controls.Add(Me.Button_Save_Filter)
        Me.Controls.Add(Me.Button_Load_Filter)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_8)
        Me.Controls.Add(Me.TextBox_Filter_Dif_8)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_7)
        Me.Controls.Add(Me.TextBox_Filter_Dif_7)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_6)
        Me.Controls.Add(Me.TextBox_Filter_Dif_6)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_5)
        Me.Controls.Add(Me.TextBox_Filter_Dif_5)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_4)
        Me.Controls.Add(Me.TextBox_Filter_Dif_4)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_3)
        Me.Controls.Add(Me.TextBox_Filter_Dif_3)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_2)
        Me.Controls.Add(Me.TextBox_Filter_Dif_2)
        Me.Controls.Add(Me.TextBox_Filter_Pwr_1)
        Me.Controls.Add(Me.TextBox_Filter_Dif_1)
        Me.Controls.Add(Me.Button_Save_Oven)
        Me.Controls.Add(Me.Button_Load_Oven)
        Me.Controls.Add(Me.Button_Save_Probe)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button_Load_Probe)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_8)
        Me.Controls.Add(Me.TextBox_Probe_Dif_8)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_7)
        Me.Controls.Add(Me.TextBox_Probe_Dif_7)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_6)
        Me.Controls.Add(Me.TextBox_Probe_Dif_6)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_5)
        Me.Controls.Add(Me.TextBox_Probe_Dif_5)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_4)
        Me.Controls.Add(Me.TextBox_Probe_Dif_4)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_3)
        Me.Controls.Add(Me.TextBox_Probe_Dif_3)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_2)
        Me.Controls.Add(Me.TextBox_Probe_Dif_2)
        Me.Controls.Add(Me.TextBox_Probe_Pwr_1)
        Me.Controls.Add(Me.TextBox_Probe_Dif_1)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_8)
        Me.Controls.Add(Me.TextBox_Oven_Dif_8)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_7)
        Me.Controls.Add(Me.TextBox_Oven_Dif_7)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_6)
        Me.Controls.Add(Me.TextBox_Oven_Dif_6)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_5)
        Me.Controls.Add(Me.TextBox_Oven_Dif_5)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_4)
        Me.Controls.Add(Me.TextBox_Oven_Dif_4)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_3)
        Me.Controls.Add(Me.TextBox_Oven_Dif_3)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_2)
        Me.Controls.Add(Me.TextBox_Oven_Dif_2)
        Me.Controls.Add(Me.TextBox_Oven_Pwr_1)
        Me.Controls.Add(Me.TextBox_Oven_Dif_1)
        Me.Controls.Add(Me.Label_Name_Slot18)
        Me.Controls.Add(Me.Label_Name_Slot17)
        Me.Controls.Add(Me.Label_Name_Slot16)
        Me.Controls.Add(Me.Label_Name_Slot15)
        Me.Controls.Add(Me.Label_Name_Slot14)
        Me.Controls.Add(Me.Label_Name_Slot13)
        Me.Controls.Add(Me.Label_Name_Slot12)
        Me.Controls.Add(Me.Label_Name_Slot11)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Label_Msg)
        Me.Controls.Add(Me.Button_Return)
        Me.Controls.Add(Me.TextBox_MAC_Current_20)
        Me.Controls.Add(Me.TextBox_MAC_Current_4)
        Me.Controls.Add(Me.Label_MAC_Current)
        Me.Controls.Add(Me.TextBox_Flow_Current_20)
        Me.Controls.Add(Me.TextBox_Flow_Current_4)
        Me.Controls.Add(Me.Label_Flow_Current)
        Me.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(909, 502)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(909, 502)
        Me.Name = "Calibrations2"
        Me.Text = "XC5000-Calibrations Screen 2 of 2"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
