<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Job_Info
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Job_Info))
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox_Std_Temp = New System.Windows.Forms.TextBox()
        Me.TextBox_Std_Pressure = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Panel_Unit = New System.Windows.Forms.Panel()
        Me.RadioButton_Unit_P = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Unit_m = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox_Notes = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label_Unit = New System.Windows.Forms.Label()
        Me.Label_Press_Unit = New System.Windows.Forms.Label()
        Me.Panel_Job_Info_Main = New System.Windows.Forms.Panel()
        Me.Panel_Zero = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label_Zero_Unit = New System.Windows.Forms.Label()
        Me.Label_Z_Vacuum = New System.Windows.Forms.Label()
        Me.Label_Z_Delta_H = New System.Windows.Forms.Label()
        Me.Label_Z_Delta_P = New System.Windows.Forms.Label()
        Me.CheckBox_Vacuum = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Delta_H = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Delta_P = New System.Windows.Forms.CheckBox()
        Me.Button_Zero = New System.Windows.Forms.Button()
        Me.Panel_201_Select_1 = New System.Windows.Forms.Panel()
        Me.Panel_201_Select_0 = New System.Windows.Forms.Panel()
        Me.Panel_201_Select_2 = New System.Windows.Forms.Panel()
        Me.RadioButton_PM25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_PM10 = New System.Windows.Forms.RadioButton()
        Me.TextBox_Personnel = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TextBox_Project_Number = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox_Run_Number = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_Test_Date = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TextBox_Test_Location = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label_Disc = New System.Windows.Forms.Label()
        Me.RadioButton_Metric = New System.Windows.Forms.RadioButton()
        Me.RadioButton_English = New System.Windows.Forms.RadioButton()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox_Address = New System.Windows.Forms.TextBox()
        Me.TextBox_Plant_Name = New System.Windows.Forms.TextBox()
        Me.TextBox_Client_Name = New System.Windows.Forms.TextBox()
        Me.Panel_201_Select_00 = New System.Windows.Forms.Panel()
        Me.Panel_Method = New System.Windows.Forms.Panel()
        Me.RadioButton_Method_201A = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Method_5 = New System.Windows.Forms.RadioButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_Read_ONLY = New System.Windows.Forms.Label()
        Me.Label_Job_Info_Title = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label_Plant_Name = New System.Windows.Forms.Label()
        Me.Panel_Unit.SuspendLayout()
        Me.Panel_Job_Info_Main.SuspendLayout()
        Me.Panel_Zero.SuspendLayout()
        Me.Panel_201_Select_2.SuspendLayout()
        Me.Panel_Method.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(588, 534)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 726
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(677, 534)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept.TabIndex = 500
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Purple
        Me.Label29.Location = New System.Drawing.Point(28, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(115, 17)
        Me.Label29.TabIndex = 691
        Me.Label29.Text = "Unit for Pressure"
        '
        'TextBox_Std_Temp
        '
        Me.TextBox_Std_Temp.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Std_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Std_Temp.Location = New System.Drawing.Point(163, 242)
        Me.TextBox_Std_Temp.Name = "TextBox_Std_Temp"
        Me.TextBox_Std_Temp.Size = New System.Drawing.Size(42, 26)
        Me.TextBox_Std_Temp.TabIndex = 301
        Me.TextBox_Std_Temp.Text = "68"
        Me.TextBox_Std_Temp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Std_Pressure
        '
        Me.TextBox_Std_Pressure.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Std_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Std_Pressure.Location = New System.Drawing.Point(163, 213)
        Me.TextBox_Std_Pressure.Name = "TextBox_Std_Pressure"
        Me.TextBox_Std_Pressure.Size = New System.Drawing.Size(60, 26)
        Me.TextBox_Std_Pressure.TabIndex = 300
        Me.TextBox_Std_Pressure.Text = "29.92"
        Me.TextBox_Std_Pressure.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(31, 244)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(131, 20)
        Me.Label8.TabIndex = 720
        Me.Label8.Text = "and Temperature"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Unit
        '
        Me.Panel_Unit.BackColor = System.Drawing.Color.LightCyan
        Me.Panel_Unit.Controls.Add(Me.Label29)
        Me.Panel_Unit.Controls.Add(Me.RadioButton_Unit_P)
        Me.Panel_Unit.Controls.Add(Me.RadioButton_Unit_m)
        Me.Panel_Unit.Location = New System.Drawing.Point(337, 181)
        Me.Panel_Unit.Name = "Panel_Unit"
        Me.Panel_Unit.Size = New System.Drawing.Size(168, 73)
        Me.Panel_Unit.TabIndex = 718
        Me.Panel_Unit.Visible = False
        '
        'RadioButton_Unit_P
        '
        Me.RadioButton_Unit_P.AutoSize = True
        Me.RadioButton_Unit_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Unit_P.ForeColor = System.Drawing.Color.Purple
        Me.RadioButton_Unit_P.Location = New System.Drawing.Point(44, 45)
        Me.RadioButton_Unit_P.Name = "RadioButton_Unit_P"
        Me.RadioButton_Unit_P.Size = New System.Drawing.Size(73, 21)
        Me.RadioButton_Unit_P.TabIndex = 151
        Me.RadioButton_Unit_P.Text = "KPa/Pa"
        Me.RadioButton_Unit_P.UseVisualStyleBackColor = True
        '
        'RadioButton_Unit_m
        '
        Me.RadioButton_Unit_m.AutoSize = True
        Me.RadioButton_Unit_m.Checked = True
        Me.RadioButton_Unit_m.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Unit_m.ForeColor = System.Drawing.Color.Purple
        Me.RadioButton_Unit_m.Location = New System.Drawing.Point(44, 24)
        Me.RadioButton_Unit_m.Name = "RadioButton_Unit_m"
        Me.RadioButton_Unit_m.Size = New System.Drawing.Size(70, 21)
        Me.RadioButton_Unit_m.TabIndex = 150
        Me.RadioButton_Unit_m.TabStop = True
        Me.RadioButton_Unit_m.Text = "cm/mm"
        Me.RadioButton_Unit_m.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(15, 275)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(68, 20)
        Me.Label6.TabIndex = 717
        Me.Label6.Text = "Notes:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Notes
        '
        Me.TextBox_Notes.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Notes.Location = New System.Drawing.Point(25, 298)
        Me.TextBox_Notes.Multiline = True
        Me.TextBox_Notes.Name = "TextBox_Notes"
        Me.TextBox_Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Notes.Size = New System.Drawing.Size(512, 86)
        Me.TextBox_Notes.TabIndex = 400
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(202, 243)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(11, 20)
        Me.Label5.TabIndex = 715
        Me.Label5.Text = "°"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit
        '
        Me.Label_Unit.AutoSize = True
        Me.Label_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit.Location = New System.Drawing.Point(210, 248)
        Me.Label_Unit.Name = "Label_Unit"
        Me.Label_Unit.Size = New System.Drawing.Size(19, 20)
        Me.Label_Unit.TabIndex = 714
        Me.Label_Unit.Text = "F"
        Me.Label_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Press_Unit
        '
        Me.Label_Press_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Press_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Press_Unit.Location = New System.Drawing.Point(224, 216)
        Me.Label_Press_Unit.Name = "Label_Press_Unit"
        Me.Label_Press_Unit.Size = New System.Drawing.Size(90, 20)
        Me.Label_Press_Unit.TabIndex = 713
        Me.Label_Press_Unit.Text = "inches-Hg"
        Me.Label_Press_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Job_Info_Main
        '
        Me.Panel_Job_Info_Main.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Job_Info_Main.Controls.Add(Me.Panel_Zero)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Panel_201_Select_1)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Panel_201_Select_0)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Panel_201_Select_2)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Personnel)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label20)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label19)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Project_Number)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label18)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label17)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Run_Number)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label16)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Test_Date)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label15)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Test_Location)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label14)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label13)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label12)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Std_Temp)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Std_Pressure)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label8)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label7)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Panel_Unit)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label6)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Notes)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label5)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label_Unit)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label_Press_Unit)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label9)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label_Disc)
        Me.Panel_Job_Info_Main.Controls.Add(Me.RadioButton_Metric)
        Me.Panel_Job_Info_Main.Controls.Add(Me.RadioButton_English)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Label34)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Address)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Plant_Name)
        Me.Panel_Job_Info_Main.Controls.Add(Me.TextBox_Client_Name)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Panel_201_Select_00)
        Me.Panel_Job_Info_Main.Controls.Add(Me.Panel_Method)
        Me.Panel_Job_Info_Main.Location = New System.Drawing.Point(10, 27)
        Me.Panel_Job_Info_Main.Name = "Panel_Job_Info_Main"
        Me.Panel_Job_Info_Main.Size = New System.Drawing.Size(762, 506)
        Me.Panel_Job_Info_Main.TabIndex = 729
        '
        'Panel_Zero
        '
        Me.Panel_Zero.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel_Zero.Controls.Add(Me.Label21)
        Me.Panel_Zero.Controls.Add(Me.Label_Zero_Unit)
        Me.Panel_Zero.Controls.Add(Me.Label_Z_Vacuum)
        Me.Panel_Zero.Controls.Add(Me.Label_Z_Delta_H)
        Me.Panel_Zero.Controls.Add(Me.Label_Z_Delta_P)
        Me.Panel_Zero.Controls.Add(Me.CheckBox_Vacuum)
        Me.Panel_Zero.Controls.Add(Me.CheckBox_Delta_H)
        Me.Panel_Zero.Controls.Add(Me.CheckBox_Delta_P)
        Me.Panel_Zero.Controls.Add(Me.Button_Zero)
        Me.Panel_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Zero.Location = New System.Drawing.Point(543, 223)
        Me.Panel_Zero.Name = "Panel_Zero"
        Me.Panel_Zero.Size = New System.Drawing.Size(197, 160)
        Me.Panel_Zero.TabIndex = 743
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(17, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(162, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "ZERO Transducers"
        '
        'Label_Zero_Unit
        '
        Me.Label_Zero_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Zero_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Zero_Unit.Location = New System.Drawing.Point(59, 21)
        Me.Label_Zero_Unit.Name = "Label_Zero_Unit"
        Me.Label_Zero_Unit.Size = New System.Drawing.Size(90, 20)
        Me.Label_Zero_Unit.TabIndex = 744
        Me.Label_Zero_Unit.Text = "in-Hg"
        Me.Label_Zero_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Z_Vacuum
        '
        Me.Label_Z_Vacuum.Location = New System.Drawing.Point(116, 99)
        Me.Label_Z_Vacuum.Name = "Label_Z_Vacuum"
        Me.Label_Z_Vacuum.Size = New System.Drawing.Size(45, 16)
        Me.Label_Z_Vacuum.TabIndex = 507
        Me.Label_Z_Vacuum.Text = ".02"
        Me.Label_Z_Vacuum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Z_Delta_H
        '
        Me.Label_Z_Delta_H.Location = New System.Drawing.Point(116, 73)
        Me.Label_Z_Delta_H.Name = "Label_Z_Delta_H"
        Me.Label_Z_Delta_H.Size = New System.Drawing.Size(45, 16)
        Me.Label_Z_Delta_H.TabIndex = 506
        Me.Label_Z_Delta_H.Text = ".02"
        Me.Label_Z_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Z_Delta_P
        '
        Me.Label_Z_Delta_P.Location = New System.Drawing.Point(116, 48)
        Me.Label_Z_Delta_P.Name = "Label_Z_Delta_P"
        Me.Label_Z_Delta_P.Size = New System.Drawing.Size(45, 16)
        Me.Label_Z_Delta_P.TabIndex = 505
        Me.Label_Z_Delta_P.Text = ".02"
        Me.Label_Z_Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Vacuum
        '
        Me.CheckBox_Vacuum.AutoSize = True
        Me.CheckBox_Vacuum.Checked = True
        Me.CheckBox_Vacuum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Vacuum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Vacuum.Location = New System.Drawing.Point(38, 99)
        Me.CheckBox_Vacuum.Name = "CheckBox_Vacuum"
        Me.CheckBox_Vacuum.Size = New System.Drawing.Size(76, 20)
        Me.CheckBox_Vacuum.TabIndex = 504
        Me.CheckBox_Vacuum.Text = "Vacuum"
        Me.CheckBox_Vacuum.UseVisualStyleBackColor = True
        '
        'CheckBox_Delta_H
        '
        Me.CheckBox_Delta_H.AutoSize = True
        Me.CheckBox_Delta_H.Checked = True
        Me.CheckBox_Delta_H.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Delta_H.Location = New System.Drawing.Point(38, 73)
        Me.CheckBox_Delta_H.Name = "CheckBox_Delta_H"
        Me.CheckBox_Delta_H.Size = New System.Drawing.Size(73, 20)
        Me.CheckBox_Delta_H.TabIndex = 503
        Me.CheckBox_Delta_H.Text = "Delta-H"
        Me.CheckBox_Delta_H.UseVisualStyleBackColor = True
        '
        'CheckBox_Delta_P
        '
        Me.CheckBox_Delta_P.AutoSize = True
        Me.CheckBox_Delta_P.Checked = True
        Me.CheckBox_Delta_P.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Delta_P.Location = New System.Drawing.Point(38, 47)
        Me.CheckBox_Delta_P.Name = "CheckBox_Delta_P"
        Me.CheckBox_Delta_P.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox_Delta_P.TabIndex = 502
        Me.CheckBox_Delta_P.Text = "Delta-P"
        Me.CheckBox_Delta_P.UseVisualStyleBackColor = True
        '
        'Button_Zero
        '
        Me.Button_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Zero.Location = New System.Drawing.Point(64, 124)
        Me.Button_Zero.Name = "Button_Zero"
        Me.Button_Zero.Size = New System.Drawing.Size(75, 28)
        Me.Button_Zero.TabIndex = 501
        Me.Button_Zero.Text = "Zero"
        Me.Button_Zero.UseVisualStyleBackColor = True
        '
        'Panel_201_Select_1
        '
        Me.Panel_201_Select_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_201_Select_1.Location = New System.Drawing.Point(537, 151)
        Me.Panel_201_Select_1.Name = "Panel_201_Select_1"
        Me.Panel_201_Select_1.Size = New System.Drawing.Size(13, 25)
        Me.Panel_201_Select_1.TabIndex = 740
        Me.Panel_201_Select_1.Visible = False
        '
        'Panel_201_Select_0
        '
        Me.Panel_201_Select_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_201_Select_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_201_Select_0.Location = New System.Drawing.Point(546, 151)
        Me.Panel_201_Select_0.Name = "Panel_201_Select_0"
        Me.Panel_201_Select_0.Size = New System.Drawing.Size(1, 25)
        Me.Panel_201_Select_0.TabIndex = 741
        '
        'Panel_201_Select_2
        '
        Me.Panel_201_Select_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_201_Select_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_201_Select_2.Controls.Add(Me.RadioButton_PM25)
        Me.Panel_201_Select_2.Controls.Add(Me.RadioButton_PM10)
        Me.Panel_201_Select_2.Location = New System.Drawing.Point(546, 150)
        Me.Panel_201_Select_2.Name = "Panel_201_Select_2"
        Me.Panel_201_Select_2.Size = New System.Drawing.Size(176, 52)
        Me.Panel_201_Select_2.TabIndex = 739
        Me.Panel_201_Select_2.Visible = False
        '
        'RadioButton_PM25
        '
        Me.RadioButton_PM25.AutoSize = True
        Me.RadioButton_PM25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_PM25.ForeColor = System.Drawing.Color.Green
        Me.RadioButton_PM25.Location = New System.Drawing.Point(8, 25)
        Me.RadioButton_PM25.Name = "RadioButton_PM25"
        Me.RadioButton_PM25.Size = New System.Drawing.Size(86, 19)
        Me.RadioButton_PM25.TabIndex = 151
        Me.RadioButton_PM25.Text = "PM2.5 only"
        Me.RadioButton_PM25.UseVisualStyleBackColor = True
        '
        'RadioButton_PM10
        '
        Me.RadioButton_PM10.AutoSize = True
        Me.RadioButton_PM10.Checked = True
        Me.RadioButton_PM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_PM10.ForeColor = System.Drawing.Color.Green
        Me.RadioButton_PM10.Location = New System.Drawing.Point(8, 3)
        Me.RadioButton_PM10.Name = "RadioButton_PM10"
        Me.RadioButton_PM10.Size = New System.Drawing.Size(165, 19)
        Me.RadioButton_PM10.TabIndex = 150
        Me.RadioButton_PM10.TabStop = True
        Me.RadioButton_PM10.Text = "PM10 or (PM10 + PM2.5)"
        Me.RadioButton_PM10.UseVisualStyleBackColor = True
        '
        'TextBox_Personnel
        '
        Me.TextBox_Personnel.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Personnel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Personnel.Location = New System.Drawing.Point(337, 121)
        Me.TextBox_Personnel.Name = "TextBox_Personnel"
        Me.TextBox_Personnel.Size = New System.Drawing.Size(385, 26)
        Me.TextBox_Personnel.TabIndex = 60
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(100, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(50, 34)
        Me.Label20.TabIndex = 738
        Me.Label20.Text = "( City, State )"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 153)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(137, 20)
        Me.Label19.TabIndex = 737
        Me.Label19.Text = "Project Number:"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Project_Number
        '
        Me.TextBox_Project_Number.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Project_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Project_Number.Location = New System.Drawing.Point(163, 150)
        Me.TextBox_Project_Number.Name = "TextBox_Project_Number"
        Me.TextBox_Project_Number.Size = New System.Drawing.Size(168, 26)
        Me.TextBox_Project_Number.TabIndex = 70
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(243, 124)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(94, 20)
        Me.Label18.TabIndex = 735
        Me.Label18.Text = "Personnel:"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(46, 124)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(114, 20)
        Me.Label17.TabIndex = 733
        Me.Label17.Text = "Run Number:"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Run_Number
        '
        Me.TextBox_Run_Number.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Run_Number.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Run_Number.Location = New System.Drawing.Point(163, 121)
        Me.TextBox_Run_Number.Name = "TextBox_Run_Number"
        Me.TextBox_Run_Number.Size = New System.Drawing.Size(64, 26)
        Me.TextBox_Run_Number.TabIndex = 50
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(511, 95)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(93, 20)
        Me.Label16.TabIndex = 731
        Me.Label16.Text = "Test Date:"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Date
        '
        Me.TextBox_Test_Date.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Test_Date.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Date.Location = New System.Drawing.Point(606, 92)
        Me.TextBox_Test_Date.Name = "TextBox_Test_Date"
        Me.TextBox_Test_Date.Size = New System.Drawing.Size(116, 26)
        Me.TextBox_Test_Date.TabIndex = 40
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(38, 95)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(123, 20)
        Me.Label15.TabIndex = 729
        Me.Label15.Text = "Test Location:"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Test_Location
        '
        Me.TextBox_Test_Location.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Test_Location.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Location.Location = New System.Drawing.Point(163, 92)
        Me.TextBox_Test_Location.Name = "TextBox_Test_Location"
        Me.TextBox_Test_Location.Size = New System.Drawing.Size(342, 26)
        Me.TextBox_Test_Location.TabIndex = 30
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(29, 67)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(130, 20)
        Me.Label14.TabIndex = 727
        Me.Label14.Text = "Address          :"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(54, 39)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(106, 20)
        Me.Label13.TabIndex = 726
        Me.Label13.Text = "Plant Name:"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(50, 11)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(111, 20)
        Me.Label12.TabIndex = 725
        Me.Label12.Text = "Client Name:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(21, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(146, 20)
        Me.Label7.TabIndex = 719
        Me.Label7.Text = "Standard Pressure &"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(25, 473)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(716, 24)
        Me.Label9.TabIndex = 707
        Me.Label9.Text = "Copyright 2010 - Apex Instruments, Inc."
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Disc
        '
        Me.Label_Disc.BackColor = System.Drawing.Color.White
        Me.Label_Disc.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Disc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Disc.Location = New System.Drawing.Point(25, 389)
        Me.Label_Disc.Name = "Label_Disc"
        Me.Label_Disc.Size = New System.Drawing.Size(716, 84)
        Me.Label_Disc.TabIndex = 706
        Me.Label_Disc.Text = resources.GetString("Label_Disc.Text")
        Me.Label_Disc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RadioButton_Metric
        '
        Me.RadioButton_Metric.AutoSize = True
        Me.RadioButton_Metric.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Metric.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Metric.ForeColor = System.Drawing.Color.Purple
        Me.RadioButton_Metric.Location = New System.Drawing.Point(255, 183)
        Me.RadioButton_Metric.Name = "RadioButton_Metric"
        Me.RadioButton_Metric.Size = New System.Drawing.Size(70, 24)
        Me.RadioButton_Metric.TabIndex = 201
        Me.RadioButton_Metric.Text = "Metric"
        Me.RadioButton_Metric.UseVisualStyleBackColor = False
        '
        'RadioButton_English
        '
        Me.RadioButton_English.AutoSize = True
        Me.RadioButton_English.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_English.Checked = True
        Me.RadioButton_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_English.Location = New System.Drawing.Point(175, 183)
        Me.RadioButton_English.Name = "RadioButton_English"
        Me.RadioButton_English.Size = New System.Drawing.Size(79, 24)
        Me.RadioButton_English.TabIndex = 200
        Me.RadioButton_English.TabStop = True
        Me.RadioButton_English.Text = "English"
        Me.RadioButton_English.UseVisualStyleBackColor = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(80, 183)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(90, 20)
        Me.Label34.TabIndex = 705
        Me.Label34.Text = "Unit Type:"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Address
        '
        Me.TextBox_Address.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Address.Location = New System.Drawing.Point(163, 64)
        Me.TextBox_Address.Name = "TextBox_Address"
        Me.TextBox_Address.Size = New System.Drawing.Size(559, 26)
        Me.TextBox_Address.TabIndex = 20
        '
        'TextBox_Plant_Name
        '
        Me.TextBox_Plant_Name.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Plant_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Plant_Name.Location = New System.Drawing.Point(163, 36)
        Me.TextBox_Plant_Name.Name = "TextBox_Plant_Name"
        Me.TextBox_Plant_Name.Size = New System.Drawing.Size(559, 26)
        Me.TextBox_Plant_Name.TabIndex = 10
        '
        'TextBox_Client_Name
        '
        Me.TextBox_Client_Name.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Client_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Client_Name.Location = New System.Drawing.Point(163, 8)
        Me.TextBox_Client_Name.Name = "TextBox_Client_Name"
        Me.TextBox_Client_Name.Size = New System.Drawing.Size(559, 26)
        Me.TextBox_Client_Name.TabIndex = 0
        '
        'Panel_201_Select_00
        '
        Me.Panel_201_Select_00.BackColor = System.Drawing.Color.Transparent
        Me.Panel_201_Select_00.Location = New System.Drawing.Point(546, 148)
        Me.Panel_201_Select_00.Name = "Panel_201_Select_00"
        Me.Panel_201_Select_00.Size = New System.Drawing.Size(186, 62)
        Me.Panel_201_Select_00.TabIndex = 742
        '
        'Panel_Method
        '
        Me.Panel_Method.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_Method.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Method.Controls.Add(Me.RadioButton_Method_201A)
        Me.Panel_Method.Controls.Add(Me.RadioButton_Method_5)
        Me.Panel_Method.Controls.Add(Me.Label11)
        Me.Panel_Method.Location = New System.Drawing.Point(337, 150)
        Me.Panel_Method.Name = "Panel_Method"
        Me.Panel_Method.Size = New System.Drawing.Size(385, 27)
        Me.Panel_Method.TabIndex = 724
        '
        'RadioButton_Method_201A
        '
        Me.RadioButton_Method_201A.AutoSize = True
        Me.RadioButton_Method_201A.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Method_201A.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Method_201A.ForeColor = System.Drawing.Color.Green
        Me.RadioButton_Method_201A.Location = New System.Drawing.Point(140, 1)
        Me.RadioButton_Method_201A.Name = "RadioButton_Method_201A"
        Me.RadioButton_Method_201A.Size = New System.Drawing.Size(63, 24)
        Me.RadioButton_Method_201A.TabIndex = 101
        Me.RadioButton_Method_201A.Text = "201a"
        Me.RadioButton_Method_201A.UseVisualStyleBackColor = False
        '
        'RadioButton_Method_5
        '
        Me.RadioButton_Method_5.AutoSize = True
        Me.RadioButton_Method_5.BackColor = System.Drawing.Color.Transparent
        Me.RadioButton_Method_5.Checked = True
        Me.RadioButton_Method_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RadioButton_Method_5.ForeColor = System.Drawing.Color.Blue
        Me.RadioButton_Method_5.Location = New System.Drawing.Point(91, 1)
        Me.RadioButton_Method_5.Name = "RadioButton_Method_5"
        Me.RadioButton_Method_5.Size = New System.Drawing.Size(36, 24)
        Me.RadioButton_Method_5.TabIndex = 100
        Me.RadioButton_Method_5.TabStop = True
        Me.RadioButton_Method_5.Text = "5"
        Me.RadioButton_Method_5.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(11, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(74, 20)
        Me.Label11.TabIndex = 721
        Me.Label11.Text = "Method:"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Lime
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(1, 555)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 730
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Label_Job_Info_Title
        '
        Me.Label_Job_Info_Title.AutoSize = True
        Me.Label_Job_Info_Title.BackColor = System.Drawing.Color.Transparent
        Me.Label_Job_Info_Title.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Job_Info_Title.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label_Job_Info_Title.Location = New System.Drawing.Point(362, 4)
        Me.Label_Job_Info_Title.Name = "Label_Job_Info_Title"
        Me.Label_Job_Info_Title.Size = New System.Drawing.Size(90, 24)
        Me.Label_Job_Info_Title.TabIndex = 728
        Me.Label_Job_Info_Title.Text = "Job Info."
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(-92, 217)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(310, 20)
        Me.Label4.TabIndex = 725
        Me.Label4.Text = "Standard Temperature"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(-92, 187)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(310, 20)
        Me.Label3.TabIndex = 724
        Me.Label3.Text = "Standard Pressure"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(-92, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(310, 20)
        Me.Label2.TabIndex = 723
        Me.Label2.Text = "Project / Job #"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(-92, 79)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(310, 20)
        Me.Label1.TabIndex = 722
        Me.Label1.Text = "Sampling Location"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Plant_Name
        '
        Me.Label_Plant_Name.BackColor = System.Drawing.Color.Transparent
        Me.Label_Plant_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Plant_Name.Location = New System.Drawing.Point(-92, 49)
        Me.Label_Plant_Name.Name = "Label_Plant_Name"
        Me.Label_Plant_Name.Size = New System.Drawing.Size(310, 20)
        Me.Label_Plant_Name.TabIndex = 721
        Me.Label_Plant_Name.Text = "Plant Name"
        Me.Label_Plant_Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Job_Info
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Global.WelteTra.My.Resources.Resources.background_textures_038
        Me.ClientSize = New System.Drawing.Size(782, 581)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Panel_Job_Info_Main)
        Me.Controls.Add(Me.Label_Read_ONLY)
        Me.Controls.Add(Me.Label_Job_Info_Title)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label_Plant_Name)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Job_Info"
        Me.Text = "."
        Me.Panel_Unit.ResumeLayout(False)
        Me.Panel_Unit.PerformLayout()
        Me.Panel_Job_Info_Main.ResumeLayout(False)
        Me.Panel_Job_Info_Main.PerformLayout()
        Me.Panel_Zero.ResumeLayout(False)
        Me.Panel_Zero.PerformLayout()
        Me.Panel_201_Select_2.ResumeLayout(False)
        Me.Panel_201_Select_2.PerformLayout()
        Me.Panel_Method.ResumeLayout(False)
        Me.Panel_Method.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Std_Temp As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Std_Pressure As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel_Unit As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_Unit_P As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Unit_m As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Notes As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Press_Unit As System.Windows.Forms.Label
    Friend WithEvents Panel_Job_Info_Main As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_Disc As System.Windows.Forms.Label
    Friend WithEvents RadioButton_Metric As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_English As System.Windows.Forms.RadioButton
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Address As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Plant_Name As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Client_Name As System.Windows.Forms.TextBox
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
    Friend WithEvents Label_Job_Info_Title As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label_Plant_Name As System.Windows.Forms.Label
    Friend WithEvents Panel_Method As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_Method_201A As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Method_5 As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Project_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Personnel As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Run_Number As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Test_Date As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Test_Location As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel_201_Select_1 As System.Windows.Forms.Panel
    Friend WithEvents Panel_201_Select_0 As System.Windows.Forms.Panel
    Friend WithEvents Panel_201_Select_2 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_PM25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_PM10 As System.Windows.Forms.RadioButton
    Friend WithEvents Panel_201_Select_00 As System.Windows.Forms.Panel
    Friend WithEvents Panel_Zero As System.Windows.Forms.Panel
    Friend WithEvents Button_Zero As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Vacuum As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Delta_H As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Delta_P As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Z_Vacuum As System.Windows.Forms.Label
    Friend WithEvents Label_Z_Delta_H As System.Windows.Forms.Label
    Friend WithEvents Label_Z_Delta_P As System.Windows.Forms.Label
    Friend WithEvents Label_Zero_Unit As System.Windows.Forms.Label
End Class
