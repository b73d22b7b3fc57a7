<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class K_Factor_Cal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(K_Factor_Cal))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox_K_EQ_English = New System.Windows.Forms.PictureBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox_K_EQ_Metric = New System.Windows.Forms.PictureBox()
        Me.Label_Nozzle_Diameter = New System.Windows.Forms.Label()
        Me.TextBox_Info = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel_Select_K = New System.Windows.Forms.Panel()
        Me.Label_Click_2_Copy = New System.Windows.Forms.Label()
        Me.Label_Eq = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label_Dynamic = New System.Windows.Forms.Label()
        Me.Label_Manual_K = New System.Windows.Forms.Label()
        Me.Label_K = New System.Windows.Forms.Label()
        Me.Label_Manual = New System.Windows.Forms.Label()
        Me.Label_Dynamic_K = New System.Windows.Forms.Label()
        Me.Label_K_Manual = New System.Windows.Forms.TextBox()
        Me.RadioButton_Dynamic = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Fixed = New System.Windows.Forms.RadioButton()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.CheckBox_Stack_Temp_Live = New System.Windows.Forms.CheckBox()
        Me.CheckBox_DGM_Temp_Live = New System.Windows.Forms.CheckBox()
        Me.CheckBox_NOT_USED_Stack_Pressure_Live = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label_Est_Flow_Total = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_Est_Flow_Unit = New System.Windows.Forms.Label()
        Me.Label_Est_Flow = New System.Windows.Forms.Label()
        Me.TextBox_DN = New System.Windows.Forms.TextBox()
        Me.Label_Read_ONLY = New System.Windows.Forms.Label()
        Me.Panel_Delta_H_Abs = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_Del_H_Abs = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label_Delta_H_Abs = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label_Appr_Molec_Weight = New System.Windows.Forms.Label()
        Me.Label_Dry_Molec_Weight = New System.Windows.Forms.Label()
        Me.Label_Absolute_Pressure = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_Meter_Temperature = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_Stack_Temp = New System.Windows.Forms.Label()
        Me.Label_Stack_Abs_Pressure = New System.Windows.Forms.Label()
        Me.TextBox_Pm = New System.Windows.Forms.TextBox()
        Me.TextBox_Ts = New System.Windows.Forms.TextBox()
        Me.TextBox_Ms = New System.Windows.Forms.TextBox()
        Me.TextBox_Ps = New System.Windows.Forms.TextBox()
        Me.TextBox_Tm = New System.Windows.Forms.TextBox()
        Me.TextBox_Md = New System.Windows.Forms.TextBox()
        Me.TextBox_Bws = New System.Windows.Forms.TextBox()
        Me.TextBox_Cp = New System.Windows.Forms.TextBox()
        Me.TextBox_Orifice_Coeff = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox_K_EQ_English, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_K_EQ_Metric, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Select_K.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Delta_H_Abs.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.PictureBox_K_EQ_English)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.PictureBox_K_EQ_Metric)
        Me.Panel2.Location = New System.Drawing.Point(25, 25)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(599, 65)
        Me.Panel2.TabIndex = 876
        '
        'PictureBox_K_EQ_English
        '
        Me.PictureBox_K_EQ_English.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_K_EQ_English.BackgroundImage = My.Resources.Resources.K_Factor_EQ_English
        Me.PictureBox_K_EQ_English.InitialImage = Nothing
        Me.PictureBox_K_EQ_English.Location = New System.Drawing.Point(-2, -1)
        Me.PictureBox_K_EQ_English.Name = "PictureBox_K_EQ_English"
        Me.PictureBox_K_EQ_English.Size = New System.Drawing.Size(512, 65)
        Me.PictureBox_K_EQ_English.TabIndex = 19
        Me.PictureBox_K_EQ_English.TabStop = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Panel3.Location = New System.Drawing.Point(506, -8)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(122, 80)
        Me.Panel3.TabIndex = 0
        '
        'PictureBox_K_EQ_Metric
        '
        Me.PictureBox_K_EQ_Metric.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_K_EQ_Metric.Image = CType(resources.GetObject("PictureBox_K_EQ_Metric.Image"), System.Drawing.Image)
        Me.PictureBox_K_EQ_Metric.InitialImage = Nothing
        Me.PictureBox_K_EQ_Metric.Location = New System.Drawing.Point(1, 8)
        Me.PictureBox_K_EQ_Metric.Name = "PictureBox_K_EQ_Metric"
        Me.PictureBox_K_EQ_Metric.Size = New System.Drawing.Size(502, 65)
        Me.PictureBox_K_EQ_Metric.TabIndex = 819
        Me.PictureBox_K_EQ_Metric.TabStop = False
        '
        'Label_Nozzle_Diameter
        '
        Me.Label_Nozzle_Diameter.BackColor = System.Drawing.Color.Transparent
        Me.Label_Nozzle_Diameter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nozzle_Diameter.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Nozzle_Diameter.Location = New System.Drawing.Point(673, 233)
        Me.Label_Nozzle_Diameter.Name = "Label_Nozzle_Diameter"
        Me.Label_Nozzle_Diameter.Size = New System.Drawing.Size(62, 20)
        Me.Label_Nozzle_Diameter.TabIndex = 873
        Me.Label_Nozzle_Diameter.Text = "in ---->"
        '
        'TextBox_Info
        '
        Me.TextBox_Info.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Info.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Info.Location = New System.Drawing.Point(26, 433)
        Me.TextBox_Info.Name = "TextBox_Info"
        Me.TextBox_Info.ReadOnly = True
        Me.TextBox_Info.Size = New System.Drawing.Size(243, 26)
        Me.TextBox_Info.TabIndex = 878
        Me.TextBox_Info.Text = "Data From Previous Work Sheets"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(675, 324)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(106, 20)
        Me.Label26.TabIndex = 877
        Me.Label26.Text = "[range: 0 - 99]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(720, 456)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(75, 16)
        Me.Label17.TabIndex = 893
        Me.Label17.Text = "Total"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Select_K
        '
        Me.Panel_Select_K.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Select_K.Controls.Add(Me.Label_Click_2_Copy)
        Me.Panel_Select_K.Controls.Add(Me.Label_Eq)
        Me.Panel_Select_K.Controls.Add(Me.Label30)
        Me.Panel_Select_K.Controls.Add(Me.Label13)
        Me.Panel_Select_K.Controls.Add(Me.Label_Dynamic)
        Me.Panel_Select_K.Controls.Add(Me.Label_Manual_K)
        Me.Panel_Select_K.Controls.Add(Me.Label_K)
        Me.Panel_Select_K.Controls.Add(Me.Label_Manual)
        Me.Panel_Select_K.Controls.Add(Me.Label_Dynamic_K)
        Me.Panel_Select_K.Controls.Add(Me.Label_K_Manual)
        Me.Panel_Select_K.Controls.Add(Me.RadioButton_Dynamic)
        Me.Panel_Select_K.Controls.Add(Me.RadioButton_Fixed)
        Me.Panel_Select_K.Location = New System.Drawing.Point(395, 434)
        Me.Panel_Select_K.Name = "Panel_Select_K"
        Me.Panel_Select_K.Size = New System.Drawing.Size(226, 92)
        Me.Panel_Select_K.TabIndex = 881
        '
        'Label_Click_2_Copy
        '
        Me.Label_Click_2_Copy.AutoSize = True
        Me.Label_Click_2_Copy.BackColor = System.Drawing.Color.Yellow
        Me.Label_Click_2_Copy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Click_2_Copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Click_2_Copy.ForeColor = System.Drawing.Color.Brown
        Me.Label_Click_2_Copy.Location = New System.Drawing.Point(31, 46)
        Me.Label_Click_2_Copy.Name = "Label_Click_2_Copy"
        Me.Label_Click_2_Copy.Size = New System.Drawing.Size(97, 15)
        Me.Label_Click_2_Copy.TabIndex = 838
        Me.Label_Click_2_Copy.Text = "Click Here to Copy"
        '
        'Label_Eq
        '
        Me.Label_Eq.AutoSize = True
        Me.Label_Eq.BackColor = System.Drawing.Color.Transparent
        Me.Label_Eq.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Eq.Location = New System.Drawing.Point(107, 60)
        Me.Label_Eq.Name = "Label_Eq"
        Me.Label_Eq.Size = New System.Drawing.Size(22, 24)
        Me.Label_Eq.TabIndex = 831
        Me.Label_Eq.Text = "="
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(107, 23)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 24)
        Me.Label30.TabIndex = 30
        Me.Label30.Text = "="
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(3, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(70, 20)
        Me.Label13.TabIndex = 833
        Me.Label13.Text = "Select*"
        '
        'Label_Dynamic
        '
        Me.Label_Dynamic.AutoSize = True
        Me.Label_Dynamic.BackColor = System.Drawing.Color.Transparent
        Me.Label_Dynamic.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dynamic.Location = New System.Drawing.Point(40, 29)
        Me.Label_Dynamic.Name = "Label_Dynamic"
        Me.Label_Dynamic.Size = New System.Drawing.Size(66, 18)
        Me.Label_Dynamic.TabIndex = 800
        Me.Label_Dynamic.Text = "Dynamic"
        '
        'Label_Manual_K
        '
        Me.Label_Manual_K.AutoSize = True
        Me.Label_Manual_K.BackColor = System.Drawing.Color.Transparent
        Me.Label_Manual_K.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Manual_K.ForeColor = System.Drawing.Color.Black
        Me.Label_Manual_K.Location = New System.Drawing.Point(23, 58)
        Me.Label_Manual_K.Name = "Label_Manual_K"
        Me.Label_Manual_K.Size = New System.Drawing.Size(23, 22)
        Me.Label_Manual_K.TabIndex = 830
        Me.Label_Manual_K.Text = "K"
        Me.Label_Manual_K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_K
        '
        Me.Label_K.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_K.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_K.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_K.Location = New System.Drawing.Point(137, 21)
        Me.Label_K.Name = "Label_K"
        Me.Label_K.Size = New System.Drawing.Size(82, 26)
        Me.Label_K.TabIndex = 35
        Me.Label_K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Manual
        '
        Me.Label_Manual.AutoSize = True
        Me.Label_Manual.BackColor = System.Drawing.Color.Transparent
        Me.Label_Manual.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Manual.Location = New System.Drawing.Point(42, 65)
        Me.Label_Manual.Name = "Label_Manual"
        Me.Label_Manual.Size = New System.Drawing.Size(56, 18)
        Me.Label_Manual.TabIndex = 799
        Me.Label_Manual.Text = "Manual"
        '
        'Label_Dynamic_K
        '
        Me.Label_Dynamic_K.AutoSize = True
        Me.Label_Dynamic_K.BackColor = System.Drawing.Color.Transparent
        Me.Label_Dynamic_K.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dynamic_K.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Dynamic_K.Location = New System.Drawing.Point(22, 22)
        Me.Label_Dynamic_K.Name = "Label_Dynamic_K"
        Me.Label_Dynamic_K.Size = New System.Drawing.Size(23, 22)
        Me.Label_Dynamic_K.TabIndex = 794
        Me.Label_Dynamic_K.Text = "K"
        Me.Label_Dynamic_K.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_K_Manual
        '
        Me.Label_K_Manual.BackColor = System.Drawing.Color.Yellow
        Me.Label_K_Manual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_K_Manual.Location = New System.Drawing.Point(137, 60)
        Me.Label_K_Manual.Name = "Label_K_Manual"
        Me.Label_K_Manual.Size = New System.Drawing.Size(82, 26)
        Me.Label_K_Manual.TabIndex = 16
        Me.Label_K_Manual.Text = "1.0"
        Me.Label_K_Manual.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RadioButton_Dynamic
        '
        Me.RadioButton_Dynamic.AutoSize = True
        Me.RadioButton_Dynamic.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Dynamic.Location = New System.Drawing.Point(9, 27)
        Me.RadioButton_Dynamic.Name = "RadioButton_Dynamic"
        Me.RadioButton_Dynamic.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Dynamic.TabIndex = 8
        Me.RadioButton_Dynamic.UseVisualStyleBackColor = False
        '
        'RadioButton_Fixed
        '
        Me.RadioButton_Fixed.AutoSize = True
        Me.RadioButton_Fixed.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Fixed.Checked = True
        Me.RadioButton_Fixed.Location = New System.Drawing.Point(9, 63)
        Me.RadioButton_Fixed.Name = "RadioButton_Fixed"
        Me.RadioButton_Fixed.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Fixed.TabIndex = 12
        Me.RadioButton_Fixed.TabStop = True
        Me.RadioButton_Fixed.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Image = My.Resources.Resources.EQ1
        Me.PictureBox2.Location = New System.Drawing.Point(553, 38)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(117, 38)
        Me.PictureBox2.TabIndex = 853
        Me.PictureBox2.TabStop = False
        '
        'CheckBox_Stack_Temp_Live
        '
        Me.CheckBox_Stack_Temp_Live.AutoSize = True
        Me.CheckBox_Stack_Temp_Live.Location = New System.Drawing.Point(720, 142)
        Me.CheckBox_Stack_Temp_Live.Name = "CheckBox_Stack_Temp_Live"
        Me.CheckBox_Stack_Temp_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Stack_Temp_Live.TabIndex = 850
        Me.CheckBox_Stack_Temp_Live.UseVisualStyleBackColor = True
        '
        'CheckBox_DGM_Temp_Live
        '
        Me.CheckBox_DGM_Temp_Live.AutoSize = True
        Me.CheckBox_DGM_Temp_Live.Location = New System.Drawing.Point(720, 174)
        Me.CheckBox_DGM_Temp_Live.Name = "CheckBox_DGM_Temp_Live"
        Me.CheckBox_DGM_Temp_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_DGM_Temp_Live.TabIndex = 852
        Me.CheckBox_DGM_Temp_Live.UseVisualStyleBackColor = True
        '
        'CheckBox_NOT_USED_Stack_Pressure_Live
        '
        Me.CheckBox_NOT_USED_Stack_Pressure_Live.AutoSize = True
        Me.CheckBox_NOT_USED_Stack_Pressure_Live.Location = New System.Drawing.Point(759, 20)
        Me.CheckBox_NOT_USED_Stack_Pressure_Live.Name = "CheckBox_NOT_USED_Stack_Pressure_Live"
        Me.CheckBox_NOT_USED_Stack_Pressure_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_NOT_USED_Stack_Pressure_Live.TabIndex = 880
        Me.CheckBox_NOT_USED_Stack_Pressure_Live.UseVisualStyleBackColor = True
        Me.CheckBox_NOT_USED_Stack_Pressure_Live.Visible = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label14.Location = New System.Drawing.Point(687, 81)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 56)
        Me.Label14.TabIndex = 879
        Me.Label14.Text = "Use ""Live"" Values"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Est_Flow_Total
        '
        Me.Label_Est_Flow_Total.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_Flow_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_Flow_Total.ForeColor = System.Drawing.Color.Blue
        Me.Label_Est_Flow_Total.Location = New System.Drawing.Point(658, 456)
        Me.Label_Est_Flow_Total.Name = "Label_Est_Flow_Total"
        Me.Label_Est_Flow_Total.Size = New System.Drawing.Size(61, 16)
        Me.Label_Est_Flow_Total.TabIndex = 892
        Me.Label_Est_Flow_Total.Text = "?"
        Me.Label_Est_Flow_Total.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Blue
        Me.Label11.Location = New System.Drawing.Point(652, 419)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(119, 18)
        Me.Label11.TabIndex = 890
        Me.Label11.Text = "Estimate Flow"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Est_Flow_Unit
        '
        Me.Label_Est_Flow_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_Flow_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_Flow_Unit.ForeColor = System.Drawing.Color.Blue
        Me.Label_Est_Flow_Unit.Location = New System.Drawing.Point(714, 438)
        Me.Label_Est_Flow_Unit.Name = "Label_Est_Flow_Unit"
        Me.Label_Est_Flow_Unit.Size = New System.Drawing.Size(62, 16)
        Me.Label_Est_Flow_Unit.TabIndex = 891
        Me.Label_Est_Flow_Unit.Text = "(CFM)"
        Me.Label_Est_Flow_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Est_Flow
        '
        Me.Label_Est_Flow.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_Flow.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_Flow.ForeColor = System.Drawing.Color.Blue
        Me.Label_Est_Flow.Location = New System.Drawing.Point(658, 438)
        Me.Label_Est_Flow.Name = "Label_Est_Flow"
        Me.Label_Est_Flow.Size = New System.Drawing.Size(61, 16)
        Me.Label_Est_Flow.TabIndex = 889
        Me.Label_Est_Flow.Text = "?"
        Me.Label_Est_Flow.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_DN
        '
        Me.TextBox_DN.BackColor = System.Drawing.Color.LightYellow
        Me.TextBox_DN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DN.Location = New System.Drawing.Point(588, 228)
        Me.TextBox_DN.Name = "TextBox_DN"
        Me.TextBox_DN.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_DN.TabIndex = 888
        Me.TextBox_DN.Text = "1.0"
        Me.TextBox_DN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Violet
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(0, 506)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 887
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Panel_Delta_H_Abs
        '
        Me.Panel_Delta_H_Abs.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Delta_H_Abs.Controls.Add(Me.Label4)
        Me.Panel_Delta_H_Abs.Controls.Add(Me.Label_Del_H_Abs)
        Me.Panel_Delta_H_Abs.Controls.Add(Me.Label3)
        Me.Panel_Delta_H_Abs.Location = New System.Drawing.Point(676, 255)
        Me.Panel_Delta_H_Abs.Name = "Panel_Delta_H_Abs"
        Me.Panel_Delta_H_Abs.Size = New System.Drawing.Size(41, 49)
        Me.Panel_Delta_H_Abs.TabIndex = 885
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(11, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 839
        Me.Label4.Text = "2"
        '
        'Label_Del_H_Abs
        '
        Me.Label_Del_H_Abs.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Abs.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Abs.Location = New System.Drawing.Point(-4, 0)
        Me.Label_Del_H_Abs.Name = "Label_Del_H_Abs"
        Me.Label_Del_H_Abs.Size = New System.Drawing.Size(45, 20)
        Me.Label_Del_H_Abs.TabIndex = 840
        Me.Label_Del_H_Abs.Text = "mm-"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(-4, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 20)
        Me.Label3.TabIndex = 838
        Me.Label3.Text = "H  O"
        '
        'Label_Delta_H_Abs
        '
        Me.Label_Delta_H_Abs.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_H_Abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Abs.ForeColor = System.Drawing.Color.Black
        Me.Label_Delta_H_Abs.Location = New System.Drawing.Point(673, 263)
        Me.Label_Delta_H_Abs.Name = "Label_Delta_H_Abs"
        Me.Label_Delta_H_Abs.Size = New System.Drawing.Size(38, 20)
        Me.Label_Delta_H_Abs.TabIndex = 886
        Me.Label_Delta_H_Abs.Text = "Pa"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(718, 231)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 65)
        Me.Label10.TabIndex = 884
        Me.Label10.Text = "From the Nozzle Selection."
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(89, 466)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(322, 50)
        Me.Label16.TabIndex = 883
        Me.Label16.Text = "Which type of K-Factor to use for the test  (this can be changed during the test." & _
            ")"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(26, 465)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(70, 20)
        Me.Label15.TabIndex = 882
        Me.Label15.Text = "Select*"
        '
        'Label_Appr_Molec_Weight
        '
        Me.Label_Appr_Molec_Weight.BackColor = System.Drawing.Color.Transparent
        Me.Label_Appr_Molec_Weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Appr_Molec_Weight.ForeColor = System.Drawing.Color.Black
        Me.Label_Appr_Molec_Weight.Location = New System.Drawing.Point(674, 385)
        Me.Label_Appr_Molec_Weight.Name = "Label_Appr_Molec_Weight"
        Me.Label_Appr_Molec_Weight.Size = New System.Drawing.Size(85, 20)
        Me.Label_Appr_Molec_Weight.TabIndex = 875
        Me.Label_Appr_Molec_Weight.Text = "lb/lb-mole"
        '
        'Label_Dry_Molec_Weight
        '
        Me.Label_Dry_Molec_Weight.BackColor = System.Drawing.Color.Transparent
        Me.Label_Dry_Molec_Weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dry_Molec_Weight.ForeColor = System.Drawing.Color.Black
        Me.Label_Dry_Molec_Weight.Location = New System.Drawing.Point(674, 354)
        Me.Label_Dry_Molec_Weight.Name = "Label_Dry_Molec_Weight"
        Me.Label_Dry_Molec_Weight.Size = New System.Drawing.Size(85, 20)
        Me.Label_Dry_Molec_Weight.TabIndex = 874
        Me.Label_Dry_Molec_Weight.Text = "g/g-mole"
        '
        'Label_Absolute_Pressure
        '
        Me.Label_Absolute_Pressure.BackColor = System.Drawing.Color.Transparent
        Me.Label_Absolute_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Absolute_Pressure.ForeColor = System.Drawing.Color.Black
        Me.Label_Absolute_Pressure.Location = New System.Drawing.Point(673, 201)
        Me.Label_Absolute_Pressure.Name = "Label_Absolute_Pressure"
        Me.Label_Absolute_Pressure.Size = New System.Drawing.Size(62, 20)
        Me.Label_Absolute_Pressure.TabIndex = 872
        Me.Label_Absolute_Pressure.Text = "mm-Hg"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(669, 168)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(14, 20)
        Me.Label2.TabIndex = 870
        Me.Label2.Text = "°"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Meter_Temperature
        '
        Me.Label_Meter_Temperature.BackColor = System.Drawing.Color.Transparent
        Me.Label_Meter_Temperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Meter_Temperature.ForeColor = System.Drawing.Color.Black
        Me.Label_Meter_Temperature.Location = New System.Drawing.Point(679, 171)
        Me.Label_Meter_Temperature.Name = "Label_Meter_Temperature"
        Me.Label_Meter_Temperature.Size = New System.Drawing.Size(26, 20)
        Me.Label_Meter_Temperature.TabIndex = 871
        Me.Label_Meter_Temperature.Text = "F"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(669, 136)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 20)
        Me.Label7.TabIndex = 868
        Me.Label7.Text = "°"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Stack_Temp
        '
        Me.Label_Stack_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Temp.ForeColor = System.Drawing.Color.Black
        Me.Label_Stack_Temp.Location = New System.Drawing.Point(679, 139)
        Me.Label_Stack_Temp.Name = "Label_Stack_Temp"
        Me.Label_Stack_Temp.Size = New System.Drawing.Size(26, 20)
        Me.Label_Stack_Temp.TabIndex = 869
        Me.Label_Stack_Temp.Text = "F"
        '
        'Label_Stack_Abs_Pressure
        '
        Me.Label_Stack_Abs_Pressure.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Abs_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Abs_Pressure.ForeColor = System.Drawing.Color.Black
        Me.Label_Stack_Abs_Pressure.Location = New System.Drawing.Point(673, 107)
        Me.Label_Stack_Abs_Pressure.Name = "Label_Stack_Abs_Pressure"
        Me.Label_Stack_Abs_Pressure.Size = New System.Drawing.Size(62, 20)
        Me.Label_Stack_Abs_Pressure.TabIndex = 867
        Me.Label_Stack_Abs_Pressure.Text = "mm-Hg"
        '
        'TextBox_Pm
        '
        Me.TextBox_Pm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Pm.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Pm.Location = New System.Drawing.Point(588, 198)
        Me.TextBox_Pm.Name = "TextBox_Pm"
        Me.TextBox_Pm.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Pm.TabIndex = 863
        Me.TextBox_Pm.Text = "30.0"
        Me.TextBox_Pm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Ts
        '
        Me.TextBox_Ts.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ts.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ts.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Ts.Location = New System.Drawing.Point(588, 135)
        Me.TextBox_Ts.Name = "TextBox_Ts"
        Me.TextBox_Ts.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Ts.TabIndex = 862
        Me.TextBox_Ts.Text = "350"
        Me.TextBox_Ts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Ms
        '
        Me.TextBox_Ms.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Ms.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ms.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Ms.Location = New System.Drawing.Point(588, 383)
        Me.TextBox_Ms.Name = "TextBox_Ms"
        Me.TextBox_Ms.ReadOnly = True
        Me.TextBox_Ms.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Ms.TabIndex = 861
        Me.TextBox_Ms.Text = "29"
        Me.TextBox_Ms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Ps
        '
        Me.TextBox_Ps.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ps.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ps.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Ps.Location = New System.Drawing.Point(588, 104)
        Me.TextBox_Ps.Name = "TextBox_Ps"
        Me.TextBox_Ps.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Ps.TabIndex = 860
        Me.TextBox_Ps.Text = "30.0"
        Me.TextBox_Ps.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Tm
        '
        Me.TextBox_Tm.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Tm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Tm.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Tm.Location = New System.Drawing.Point(588, 167)
        Me.TextBox_Tm.Name = "TextBox_Tm"
        Me.TextBox_Tm.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Tm.TabIndex = 859
        Me.TextBox_Tm.Text = "90"
        Me.TextBox_Tm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Md
        '
        Me.TextBox_Md.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Md.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Md.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Md.Location = New System.Drawing.Point(588, 352)
        Me.TextBox_Md.Name = "TextBox_Md"
        Me.TextBox_Md.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Md.TabIndex = 858
        Me.TextBox_Md.Text = "29"
        Me.TextBox_Md.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Bws
        '
        Me.TextBox_Bws.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Bws.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Bws.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Bws.Location = New System.Drawing.Point(588, 321)
        Me.TextBox_Bws.Name = "TextBox_Bws"
        Me.TextBox_Bws.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Bws.TabIndex = 856
        Me.TextBox_Bws.Text = "0.18"
        Me.TextBox_Bws.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Cp
        '
        Me.TextBox_Cp.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Cp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Cp.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Cp.Location = New System.Drawing.Point(588, 291)
        Me.TextBox_Cp.Name = "TextBox_Cp"
        Me.TextBox_Cp.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Cp.TabIndex = 855
        Me.TextBox_Cp.Text = "0.80"
        Me.TextBox_Cp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Orifice_Coeff
        '
        Me.TextBox_Orifice_Coeff.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox_Orifice_Coeff.Enabled = False
        Me.TextBox_Orifice_Coeff.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Orifice_Coeff.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Orifice_Coeff.Location = New System.Drawing.Point(588, 260)
        Me.TextBox_Orifice_Coeff.Name = "TextBox_Orifice_Coeff"
        Me.TextBox_Orifice_Coeff.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Orifice_Coeff.TabIndex = 851
        Me.TextBox_Orifice_Coeff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(25, 93)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(599, 330)
        Me.Panel1.TabIndex = 866
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(276, -1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(23, 22)
        Me.Label6.TabIndex = 865
        Me.Label6.Text = "K"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(635, 495)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 854
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(721, 496)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept.TabIndex = 857
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label1.Location = New System.Drawing.Point(281, -1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 24)
        Me.Label1.TabIndex = 864
        Me.Label1.Text = "K-Factor Calculator"
        '
        'K_Factor_Cal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.textur2m
        Me.ClientSize = New System.Drawing.Size(805, 527)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label_Nozzle_Diameter)
        Me.Controls.Add(Me.TextBox_Info)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Panel_Select_K)
        Me.Controls.Add(Me.CheckBox_Stack_Temp_Live)
        Me.Controls.Add(Me.CheckBox_DGM_Temp_Live)
        Me.Controls.Add(Me.CheckBox_NOT_USED_Stack_Pressure_Live)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label_Est_Flow_Total)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label_Est_Flow_Unit)
        Me.Controls.Add(Me.Label_Est_Flow)
        Me.Controls.Add(Me.TextBox_DN)
        Me.Controls.Add(Me.Label_Read_ONLY)
        Me.Controls.Add(Me.Panel_Delta_H_Abs)
        Me.Controls.Add(Me.Label_Delta_H_Abs)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label_Appr_Molec_Weight)
        Me.Controls.Add(Me.Label_Dry_Molec_Weight)
        Me.Controls.Add(Me.Label_Absolute_Pressure)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_Meter_Temperature)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label_Stack_Temp)
        Me.Controls.Add(Me.Label_Stack_Abs_Pressure)
        Me.Controls.Add(Me.TextBox_Pm)
        Me.Controls.Add(Me.TextBox_Ts)
        Me.Controls.Add(Me.TextBox_Ms)
        Me.Controls.Add(Me.TextBox_Ps)
        Me.Controls.Add(Me.TextBox_Tm)
        Me.Controls.Add(Me.TextBox_Md)
        Me.Controls.Add(Me.TextBox_Bws)
        Me.Controls.Add(Me.TextBox_Cp)
        Me.Controls.Add(Me.TextBox_Orifice_Coeff)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "K_Factor_Cal"
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox_K_EQ_English, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_K_EQ_Metric, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Select_K.ResumeLayout(False)
        Me.Panel_Select_K.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Delta_H_Abs.ResumeLayout(False)
        Me.Panel_Delta_H_Abs.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_K_EQ_English As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox_K_EQ_Metric As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Nozzle_Diameter As System.Windows.Forms.Label
    Friend WithEvents TextBox_Info As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel_Select_K As System.Windows.Forms.Panel
    Friend WithEvents Label_Click_2_Copy As System.Windows.Forms.Label
    Friend WithEvents Label_Eq As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_Dynamic As System.Windows.Forms.Label
    Friend WithEvents Label_Manual_K As System.Windows.Forms.Label
    Friend WithEvents Label_K As System.Windows.Forms.Label
    Friend WithEvents Label_Manual As System.Windows.Forms.Label
    Friend WithEvents Label_Dynamic_K As System.Windows.Forms.Label
    Friend WithEvents Label_K_Manual As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton_Dynamic As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Fixed As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents CheckBox_Stack_Temp_Live As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_DGM_Temp_Live As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_NOT_USED_Stack_Pressure_Live As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label_Est_Flow_Total As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label_Est_Flow_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Est_Flow As System.Windows.Forms.Label
    Friend WithEvents TextBox_DN As System.Windows.Forms.TextBox
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
    Friend WithEvents Panel_Delta_H_Abs As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Abs As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_H_Abs As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label_Appr_Molec_Weight As System.Windows.Forms.Label
    Friend WithEvents Label_Dry_Molec_Weight As System.Windows.Forms.Label
    Friend WithEvents Label_Absolute_Pressure As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_Meter_Temperature As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Abs_Pressure As System.Windows.Forms.Label
    Friend WithEvents TextBox_Pm As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ts As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ms As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ps As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Tm As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Md As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Bws As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Cp As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Orifice_Coeff As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
