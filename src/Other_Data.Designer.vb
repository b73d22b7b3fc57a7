<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Other_Data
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
        Me.components = New System.ComponentModel.Container
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.TextBox_CO2 = New System.Windows.Forms.TextBox
        Me.TextBox_O2 = New System.Windows.Forms.TextBox
        Me.TextBox_CO = New System.Windows.Forms.TextBox
        Me.TextBox_N2 = New System.Windows.Forms.TextBox
        Me.TextBox_Molecular_Weight = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox_Moisture_Content = New System.Windows.Forms.TextBox
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Button_Accept = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_Mole = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox_Temp_Probe = New System.Windows.Forms.TextBox
        Me.TextBox_Temp_Filter = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label_Stack_Temp = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_Meter_Temp = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.CheckBox_Manual_MW_Value = New System.Windows.Forms.CheckBox
        Me.Label_User_Specified = New System.Windows.Forms.Label
        Me.Panel_Other_Data_Main = New System.Windows.Forms.Panel
        Me.Label_Auto = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.CheckBox_Not_Filter = New System.Windows.Forms.CheckBox
        Me.Label_Read_ONLY = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.Panel_Other_Data_Main.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(178, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(225, 26)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Other Pre-Test Data"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(32, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(89, 20)
        Me.Label31.TabIndex = 36
        Me.Label31.Text = "Method 3:"
        '
        'TextBox_CO2
        '
        Me.TextBox_CO2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_CO2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_CO2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_CO2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_CO2.Location = New System.Drawing.Point(80, 148)
        Me.TextBox_CO2.Name = "TextBox_CO2"
        Me.TextBox_CO2.Size = New System.Drawing.Size(80, 26)
        Me.TextBox_CO2.TabIndex = 2
        Me.TextBox_CO2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_O2
        '
        Me.TextBox_O2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_O2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_O2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_O2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_O2.Location = New System.Drawing.Point(160, 148)
        Me.TextBox_O2.Name = "TextBox_O2"
        Me.TextBox_O2.Size = New System.Drawing.Size(78, 26)
        Me.TextBox_O2.TabIndex = 4
        Me.TextBox_O2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_CO
        '
        Me.TextBox_CO.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_CO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_CO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_CO.ForeColor = System.Drawing.Color.Black
        Me.TextBox_CO.Location = New System.Drawing.Point(237, 148)
        Me.TextBox_CO.Name = "TextBox_CO"
        Me.TextBox_CO.Size = New System.Drawing.Size(78, 26)
        Me.TextBox_CO.TabIndex = 6
        Me.TextBox_CO.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_N2
        '
        Me.TextBox_N2.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_N2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_N2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_N2.ForeColor = System.Drawing.Color.Black
        Me.TextBox_N2.Location = New System.Drawing.Point(314, 148)
        Me.TextBox_N2.Name = "TextBox_N2"
        Me.TextBox_N2.Size = New System.Drawing.Size(78, 26)
        Me.TextBox_N2.TabIndex = 8
        Me.TextBox_N2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_Molecular_Weight
        '
        Me.TextBox_Molecular_Weight.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Molecular_Weight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Molecular_Weight.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Molecular_Weight.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Molecular_Weight.Location = New System.Drawing.Point(391, 148)
        Me.TextBox_Molecular_Weight.Name = "TextBox_Molecular_Weight"
        Me.TextBox_Molecular_Weight.Size = New System.Drawing.Size(78, 26)
        Me.TextBox_Molecular_Weight.TabIndex = 10
        Me.TextBox_Molecular_Weight.Text = "29"
        Me.TextBox_Molecular_Weight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(33, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(416, 20)
        Me.Label1.TabIndex = 43
        Me.Label1.Text = "Stack Gas Compositions and Dry Molecular Weight"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(18, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 20)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Method 4:"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(18, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(397, 20)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "Enter the % of water (0.0 - 99.9%)"
        '
        'TextBox_Moisture_Content
        '
        Me.TextBox_Moisture_Content.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Moisture_Content.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Moisture_Content.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Moisture_Content.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Moisture_Content.Location = New System.Drawing.Point(420, 27)
        Me.TextBox_Moisture_Content.Name = "TextBox_Moisture_Content"
        Me.TextBox_Moisture_Content.Size = New System.Drawing.Size(78, 26)
        Me.TextBox_Moisture_Content.TabIndex = 20
        Me.TextBox_Moisture_Content.Text = "18"
        Me.TextBox_Moisture_Content.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(387, 507)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 60
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(476, 507)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept.TabIndex = 70
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.M3
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label_Mole)
        Me.Panel1.Location = New System.Drawing.Point(80, 42)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(389, 108)
        Me.Panel1.TabIndex = 37
        '
        'Label_Mole
        '
        Me.Label_Mole.BackColor = System.Drawing.Color.DarkGray
        Me.Label_Mole.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mole.ForeColor = System.Drawing.Color.Black
        Me.Label_Mole.Location = New System.Drawing.Point(312, 86)
        Me.Label_Mole.Name = "Label_Mole"
        Me.Label_Mole.Size = New System.Drawing.Size(72, 18)
        Me.Label_Mole.TabIndex = 810
        Me.Label_Mole.Text = "lb/lb-mole"
        Me.Label_Mole.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(33, 326)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 20)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Heaters set points:"
        '
        'TextBox_Temp_Probe
        '
        Me.TextBox_Temp_Probe.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Temp_Probe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Temp_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Temp_Probe.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Temp_Probe.Location = New System.Drawing.Point(434, 350)
        Me.TextBox_Temp_Probe.Name = "TextBox_Temp_Probe"
        Me.TextBox_Temp_Probe.Size = New System.Drawing.Size(78, 26)
        Me.TextBox_Temp_Probe.TabIndex = 30
        Me.TextBox_Temp_Probe.Text = "250"
        Me.TextBox_Temp_Probe.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Temp_Filter
        '
        Me.TextBox_Temp_Filter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_Temp_Filter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox_Temp_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Temp_Filter.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Temp_Filter.Location = New System.Drawing.Point(434, 379)
        Me.TextBox_Temp_Filter.Name = "TextBox_Temp_Filter"
        Me.TextBox_Temp_Filter.Size = New System.Drawing.Size(78, 26)
        Me.TextBox_Temp_Filter.TabIndex = 40
        Me.TextBox_Temp_Filter.Text = "250"
        Me.TextBox_Temp_Filter.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(370, 352)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 20)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Probe"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(319, 381)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(106, 20)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "Oven / Filter"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(511, 379)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(14, 20)
        Me.Label9.TabIndex = 805
        Me.Label9.Text = "°"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Stack_Temp
        '
        Me.Label_Stack_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Temp.ForeColor = System.Drawing.Color.Black
        Me.Label_Stack_Temp.Location = New System.Drawing.Point(522, 382)
        Me.Label_Stack_Temp.Name = "Label_Stack_Temp"
        Me.Label_Stack_Temp.Size = New System.Drawing.Size(26, 20)
        Me.Label_Stack_Temp.TabIndex = 806
        Me.Label_Stack_Temp.Text = "F"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(512, 351)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 20)
        Me.Label10.TabIndex = 803
        Me.Label10.Text = "°"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Meter_Temp
        '
        Me.Label_Meter_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Meter_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Meter_Temp.ForeColor = System.Drawing.Color.Black
        Me.Label_Meter_Temp.Location = New System.Drawing.Point(523, 348)
        Me.Label_Meter_Temp.Name = "Label_Meter_Temp"
        Me.Label_Meter_Temp.Size = New System.Drawing.Size(26, 20)
        Me.Label_Meter_Temp.TabIndex = 804
        Me.Label_Meter_Temp.Text = "F"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(33, 352)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(215, 20)
        Me.Label11.TabIndex = 807
        Me.Label11.Text = "Set heaters temperatures"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(333, 23)
        Me.Label5.Margin = New System.Windows.Forms.Padding(0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(15, 34)
        Me.Label5.TabIndex = 808
        Me.Label5.Text = "."
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(437, 54)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 20)
        Me.Label12.TabIndex = 809
        Me.Label12.Text = "(0 - .99)"
        '
        'CheckBox_Manual_MW_Value
        '
        Me.CheckBox_Manual_MW_Value.AutoSize = True
        Me.CheckBox_Manual_MW_Value.Location = New System.Drawing.Point(82, 197)
        Me.CheckBox_Manual_MW_Value.Name = "CheckBox_Manual_MW_Value"
        Me.CheckBox_Manual_MW_Value.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Manual_MW_Value.TabIndex = 12
        Me.CheckBox_Manual_MW_Value.UseVisualStyleBackColor = True
        '
        'Label_User_Specified
        '
        Me.Label_User_Specified.AutoSize = True
        Me.Label_User_Specified.BackColor = System.Drawing.Color.Transparent
        Me.Label_User_Specified.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_User_Specified.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label_User_Specified.Location = New System.Drawing.Point(96, 194)
        Me.Label_User_Specified.Name = "Label_User_Specified"
        Me.Label_User_Specified.Size = New System.Drawing.Size(303, 20)
        Me.Label_User_Specified.TabIndex = 811
        Me.Label_User_Specified.Text = "User specifiled Dry Molecular Weight"
        '
        'Panel_Other_Data_Main
        '
        Me.Panel_Other_Data_Main.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label16)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label_Auto)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Panel2)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label14)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label13)
        Me.Panel_Other_Data_Main.Controls.Add(Me.CheckBox_Not_Filter)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label_User_Specified)
        Me.Panel_Other_Data_Main.Controls.Add(Me.CheckBox_Manual_MW_Value)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label11)
        Me.Panel_Other_Data_Main.Controls.Add(Me.TextBox_Temp_Filter)
        Me.Panel_Other_Data_Main.Controls.Add(Me.TextBox_Temp_Probe)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label9)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label_Stack_Temp)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label10)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label_Meter_Temp)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label8)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label7)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label6)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label1)
        Me.Panel_Other_Data_Main.Controls.Add(Me.TextBox_Molecular_Weight)
        Me.Panel_Other_Data_Main.Controls.Add(Me.TextBox_N2)
        Me.Panel_Other_Data_Main.Controls.Add(Me.TextBox_CO)
        Me.Panel_Other_Data_Main.Controls.Add(Me.TextBox_O2)
        Me.Panel_Other_Data_Main.Controls.Add(Me.TextBox_CO2)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Panel1)
        Me.Panel_Other_Data_Main.Controls.Add(Me.Label31)
        Me.Panel_Other_Data_Main.Location = New System.Drawing.Point(0, 34)
        Me.Panel_Other_Data_Main.Name = "Panel_Other_Data_Main"
        Me.Panel_Other_Data_Main.Size = New System.Drawing.Size(556, 467)
        Me.Panel_Other_Data_Main.TabIndex = 812
        '
        'Label_Auto
        '
        Me.Label_Auto.AutoSize = True
        Me.Label_Auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Auto.Location = New System.Drawing.Point(67, 175)
        Me.Label_Auto.Name = "Label_Auto"
        Me.Label_Auto.Size = New System.Drawing.Size(338, 17)
        Me.Label_Auto.TabIndex = 817
        Me.Label_Auto.Text = "Md = 0.44(%CO2) + 0.32(%O2) + 0.28(%N2 + %CO)"
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.TextBox_Moisture_Content)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Location = New System.Drawing.Point(13, 222)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(518, 96)
        Me.Panel2.TabIndex = 816
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(41, 50)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(355, 41)
        Me.Label15.TabIndex = 815
        Me.Label15.Text = "NOTE: Accurate water content is NECESSARY for the Isokinetic function to work pro" & _
            "perly."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(33, 397)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(129, 20)
        Me.Label14.TabIndex = 814
        Me.Label14.Text = "Heater control:"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(71, 424)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(437, 43)
        Me.Label13.TabIndex = 813
        Me.Label13.Text = "During sampling, do not use the Filter's temperature to regulate the Oven's tempe" & _
            "rature."
        '
        'CheckBox_Not_Filter
        '
        Me.CheckBox_Not_Filter.AutoSize = True
        Me.CheckBox_Not_Filter.Location = New System.Drawing.Point(56, 427)
        Me.CheckBox_Not_Filter.Name = "CheckBox_Not_Filter"
        Me.CheckBox_Not_Filter.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Not_Filter.TabIndex = 50
        Me.CheckBox_Not_Filter.UseVisualStyleBackColor = True
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Yellow
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(0, 525)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 813
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(401, 175)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 17)
        Me.Label16.TabIndex = 818
        Me.Label16.Text = "NOTE: Dry only!"
        '
        'Other_Data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources._6_b
        Me.ClientSize = New System.Drawing.Size(563, 547)
        Me.Controls.Add(Me.Label_Read_ONLY)
        Me.Controls.Add(Me.Panel_Other_Data_Main)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Label2)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Other_Data"
        Me.Panel1.ResumeLayout(False)
        Me.Panel_Other_Data_Main.ResumeLayout(False)
        Me.Panel_Other_Data_Main.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_CO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_O2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CO As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_N2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Molecular_Weight As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Moisture_Content As System.Windows.Forms.TextBox
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Temp_Probe As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Temp_Filter As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Temp As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_Meter_Temp As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_Mole As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Manual_MW_Value As System.Windows.Forms.CheckBox
    Friend WithEvents Label_User_Specified As System.Windows.Forms.Label
    Friend WithEvents Panel_Other_Data_Main As System.Windows.Forms.Panel
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Not_Filter As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label_Auto As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
End Class
