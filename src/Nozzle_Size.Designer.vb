<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nozzle_Size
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Nozzle_Size))
        Me.Label85 = New System.Windows.Forms.Label()
        Me.TextBox_DEL_P_ = New System.Windows.Forms.TextBox()
        Me.TextBox_PS_ = New System.Windows.Forms.TextBox()
        Me.TextBox_Md_ = New System.Windows.Forms.TextBox()
        Me.TextBox_TS_ = New System.Windows.Forms.TextBox()
        Me.TextBox_BWS_ = New System.Windows.Forms.TextBox()
        Me.TextBox_BWM_ = New System.Windows.Forms.TextBox()
        Me.TextBox_CP_ = New System.Windows.Forms.TextBox()
        Me.TextBox_TM_ = New System.Windows.Forms.TextBox()
        Me.TextBox_PM_ = New System.Windows.Forms.TextBox()
        Me.TextBox_QM_ = New System.Windows.Forms.TextBox()
        Me.TextBox_Selected_Nozzle_Size = New System.Windows.Forms.TextBox()
        Me.Label_Nozzle_Size = New System.Windows.Forms.Label()
        Me.Label_Cal_Nozzle = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button_Cancel = New System.Windows.Forms.Button()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CheckBox_Stack_Pressure_Live = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CheckBox_DGM_Temp_Live = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Stack_Temp_Live = New System.Windows.Forms.CheckBox()
        Me.Label_Abs_Pressure = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_Meter_Temp = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_Stack_Temp = New System.Windows.Forms.Label()
        Me.Label_Stack_Abs_Pressure = New System.Windows.Forms.Label()
        Me.Label_Del_P_Avg = New System.Windows.Forms.Label()
        Me.Label_Nozzle_Size_Calculated = New System.Windows.Forms.Label()
        Me.Label_Nozzle_Size_Used = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox_Info = New System.Windows.Forms.TextBox()
        Me.TextBox_Ms = New System.Windows.Forms.TextBox()
        Me.Label_Read_ONLY = New System.Windows.Forms.Label()
        Me.Label_Dn_Const = New System.Windows.Forms.Label()
        Me.Label_Qm = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button_More_Nz = New System.Windows.Forms.Button()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label85.Location = New System.Drawing.Point(399, 497)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(193, 20)
        Me.Label85.TabIndex = 42
        Me.Label85.Text = "Calculated Nozzle Size"
        '
        'TextBox_DEL_P_
        '
        Me.TextBox_DEL_P_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_DEL_P_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DEL_P_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_DEL_P_.Location = New System.Drawing.Point(593, 420)
        Me.TextBox_DEL_P_.Name = "TextBox_DEL_P_"
        Me.TextBox_DEL_P_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_DEL_P_.TabIndex = 41
        Me.TextBox_DEL_P_.Text = ".3"
        Me.TextBox_DEL_P_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_PS_
        '
        Me.TextBox_PS_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_PS_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PS_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_PS_.Location = New System.Drawing.Point(593, 388)
        Me.TextBox_PS_.Name = "TextBox_PS_"
        Me.TextBox_PS_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_PS_.TabIndex = 40
        Me.TextBox_PS_.Text = "29.92"
        Me.TextBox_PS_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Md_
        '
        Me.TextBox_Md_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Md_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Md_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Md_.Location = New System.Drawing.Point(593, 356)
        Me.TextBox_Md_.Name = "TextBox_Md_"
        Me.TextBox_Md_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Md_.TabIndex = 39
        Me.TextBox_Md_.Text = "29"
        Me.TextBox_Md_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TS_
        '
        Me.TextBox_TS_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_TS_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TS_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TS_.Location = New System.Drawing.Point(593, 226)
        Me.TextBox_TS_.Name = "TextBox_TS_"
        Me.TextBox_TS_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_TS_.TabIndex = 38
        Me.TextBox_TS_.Text = "350"
        Me.TextBox_TS_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_BWS_
        '
        Me.TextBox_BWS_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_BWS_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BWS_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BWS_.Location = New System.Drawing.Point(593, 324)
        Me.TextBox_BWS_.Name = "TextBox_BWS_"
        Me.TextBox_BWS_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_BWS_.TabIndex = 37
        Me.TextBox_BWS_.Text = "18"
        Me.TextBox_BWS_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_BWM_
        '
        Me.TextBox_BWM_.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_BWM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_BWM_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_BWM_.Location = New System.Drawing.Point(593, 292)
        Me.TextBox_BWM_.Name = "TextBox_BWM_"
        Me.TextBox_BWM_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_BWM_.TabIndex = 36
        Me.TextBox_BWM_.Text = "0"
        Me.TextBox_BWM_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_CP_
        '
        Me.TextBox_CP_.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_CP_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_CP_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_CP_.Location = New System.Drawing.Point(593, 259)
        Me.TextBox_CP_.Name = "TextBox_CP_"
        Me.TextBox_CP_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_CP_.TabIndex = 35
        Me.TextBox_CP_.Text = "0.80"
        Me.TextBox_CP_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_TM_
        '
        Me.TextBox_TM_.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_TM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_TM_.Location = New System.Drawing.Point(593, 194)
        Me.TextBox_TM_.Name = "TextBox_TM_"
        Me.TextBox_TM_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_TM_.TabIndex = 34
        Me.TextBox_TM_.Text = "90"
        Me.TextBox_TM_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_PM_
        '
        Me.TextBox_PM_.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_PM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_PM_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_PM_.Location = New System.Drawing.Point(593, 162)
        Me.TextBox_PM_.Name = "TextBox_PM_"
        Me.TextBox_PM_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_PM_.TabIndex = 33
        Me.TextBox_PM_.Text = "29.92"
        Me.TextBox_PM_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_QM_
        '
        Me.TextBox_QM_.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_QM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_QM_.ForeColor = System.Drawing.Color.Black
        Me.TextBox_QM_.Location = New System.Drawing.Point(593, 130)
        Me.TextBox_QM_.Name = "TextBox_QM_"
        Me.TextBox_QM_.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_QM_.TabIndex = 32
        Me.TextBox_QM_.Text = ".75"
        Me.TextBox_QM_.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Selected_Nozzle_Size
        '
        Me.TextBox_Selected_Nozzle_Size.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Selected_Nozzle_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Selected_Nozzle_Size.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox_Selected_Nozzle_Size.Location = New System.Drawing.Point(597, 522)
        Me.TextBox_Selected_Nozzle_Size.Name = "TextBox_Selected_Nozzle_Size"
        Me.TextBox_Selected_Nozzle_Size.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Selected_Nozzle_Size.TabIndex = 6
        Me.TextBox_Selected_Nozzle_Size.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Nozzle_Size
        '
        Me.Label_Nozzle_Size.BackColor = System.Drawing.Color.Transparent
        Me.Label_Nozzle_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nozzle_Size.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Nozzle_Size.Location = New System.Drawing.Point(26, 525)
        Me.Label_Nozzle_Size.Name = "Label_Nozzle_Size"
        Me.Label_Nozzle_Size.Size = New System.Drawing.Size(566, 20)
        Me.Label_Nozzle_Size.TabIndex = 45
        Me.Label_Nozzle_Size.Text = "Please enter the ""Selected Nozzle Size"" for the test"
        Me.Label_Nozzle_Size.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Cal_Nozzle
        '
        Me.Label_Cal_Nozzle.BackColor = System.Drawing.Color.BlanchedAlmond
        Me.Label_Cal_Nozzle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Cal_Nozzle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cal_Nozzle.Location = New System.Drawing.Point(597, 496)
        Me.Label_Cal_Nozzle.Margin = New System.Windows.Forms.Padding(3)
        Me.Label_Cal_Nozzle.Name = "Label_Cal_Nozzle"
        Me.Label_Cal_Nozzle.Size = New System.Drawing.Size(82, 23)
        Me.Label_Cal_Nozzle.TabIndex = 47
        Me.Label_Cal_Nozzle.Text = "3.2345"
        Me.Label_Cal_Nozzle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Location = New System.Drawing.Point(21, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(680, 30)
        Me.Panel3.TabIndex = 50
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label2.Location = New System.Drawing.Point(263, -1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(219, 24)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "Nozzle Size Calculator"
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(729, 488)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 8
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(729, 521)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept.TabIndex = 10
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'CheckBox_Stack_Pressure_Live
        '
        Me.CheckBox_Stack_Pressure_Live.AutoSize = True
        Me.CheckBox_Stack_Pressure_Live.Location = New System.Drawing.Point(774, 169)
        Me.CheckBox_Stack_Pressure_Live.Name = "CheckBox_Stack_Pressure_Live"
        Me.CheckBox_Stack_Pressure_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Stack_Pressure_Live.TabIndex = 0
        Me.CheckBox_Stack_Pressure_Live.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label14.Location = New System.Drawing.Point(743, 102)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(73, 56)
        Me.Label14.TabIndex = 794
        Me.Label14.Text = "Use ""Live"" Values"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox_DGM_Temp_Live
        '
        Me.CheckBox_DGM_Temp_Live.AutoSize = True
        Me.CheckBox_DGM_Temp_Live.Location = New System.Drawing.Point(774, 201)
        Me.CheckBox_DGM_Temp_Live.Name = "CheckBox_DGM_Temp_Live"
        Me.CheckBox_DGM_Temp_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_DGM_Temp_Live.TabIndex = 2
        Me.CheckBox_DGM_Temp_Live.UseVisualStyleBackColor = True
        '
        'CheckBox_Stack_Temp_Live
        '
        Me.CheckBox_Stack_Temp_Live.AutoSize = True
        Me.CheckBox_Stack_Temp_Live.Location = New System.Drawing.Point(774, 233)
        Me.CheckBox_Stack_Temp_Live.Name = "CheckBox_Stack_Temp_Live"
        Me.CheckBox_Stack_Temp_Live.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Stack_Temp_Live.TabIndex = 4
        Me.CheckBox_Stack_Temp_Live.UseVisualStyleBackColor = True
        '
        'Label_Abs_Pressure
        '
        Me.Label_Abs_Pressure.BackColor = System.Drawing.Color.Transparent
        Me.Label_Abs_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Abs_Pressure.ForeColor = System.Drawing.Color.Black
        Me.Label_Abs_Pressure.Location = New System.Drawing.Point(681, 164)
        Me.Label_Abs_Pressure.Name = "Label_Abs_Pressure"
        Me.Label_Abs_Pressure.Size = New System.Drawing.Size(62, 20)
        Me.Label_Abs_Pressure.TabIndex = 798
        Me.Label_Abs_Pressure.Text = "mm-Hg"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(678, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(14, 20)
        Me.Label7.TabIndex = 799
        Me.Label7.Text = "°"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Meter_Temp
        '
        Me.Label_Meter_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Meter_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Meter_Temp.ForeColor = System.Drawing.Color.Black
        Me.Label_Meter_Temp.Location = New System.Drawing.Point(688, 197)
        Me.Label_Meter_Temp.Name = "Label_Meter_Temp"
        Me.Label_Meter_Temp.Size = New System.Drawing.Size(26, 20)
        Me.Label_Meter_Temp.TabIndex = 800
        Me.Label_Meter_Temp.Text = "F"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(678, 226)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 20)
        Me.Label8.TabIndex = 801
        Me.Label8.Text = "°"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Stack_Temp
        '
        Me.Label_Stack_Temp.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Temp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Temp.ForeColor = System.Drawing.Color.Black
        Me.Label_Stack_Temp.Location = New System.Drawing.Point(688, 229)
        Me.Label_Stack_Temp.Name = "Label_Stack_Temp"
        Me.Label_Stack_Temp.Size = New System.Drawing.Size(26, 20)
        Me.Label_Stack_Temp.TabIndex = 802
        Me.Label_Stack_Temp.Text = "F"
        '
        'Label_Stack_Abs_Pressure
        '
        Me.Label_Stack_Abs_Pressure.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Abs_Pressure.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_Abs_Pressure.ForeColor = System.Drawing.Color.Black
        Me.Label_Stack_Abs_Pressure.Location = New System.Drawing.Point(679, 392)
        Me.Label_Stack_Abs_Pressure.Name = "Label_Stack_Abs_Pressure"
        Me.Label_Stack_Abs_Pressure.Size = New System.Drawing.Size(80, 20)
        Me.Label_Stack_Abs_Pressure.TabIndex = 804
        Me.Label_Stack_Abs_Pressure.Text = "in-Hg"
        '
        'Label_Del_P_Avg
        '
        Me.Label_Del_P_Avg.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_P_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Avg.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Avg.Location = New System.Drawing.Point(679, 423)
        Me.Label_Del_P_Avg.Name = "Label_Del_P_Avg"
        Me.Label_Del_P_Avg.Size = New System.Drawing.Size(80, 20)
        Me.Label_Del_P_Avg.TabIndex = 807
        Me.Label_Del_P_Avg.Text = "mm-water"
        Me.Label_Del_P_Avg.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Nozzle_Size_Calculated
        '
        Me.Label_Nozzle_Size_Calculated.BackColor = System.Drawing.Color.Transparent
        Me.Label_Nozzle_Size_Calculated.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nozzle_Size_Calculated.ForeColor = System.Drawing.Color.Black
        Me.Label_Nozzle_Size_Calculated.Location = New System.Drawing.Point(679, 497)
        Me.Label_Nozzle_Size_Calculated.Name = "Label_Nozzle_Size_Calculated"
        Me.Label_Nozzle_Size_Calculated.Size = New System.Drawing.Size(36, 20)
        Me.Label_Nozzle_Size_Calculated.TabIndex = 810
        Me.Label_Nozzle_Size_Calculated.Text = "mm"
        Me.Label_Nozzle_Size_Calculated.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Nozzle_Size_Used
        '
        Me.Label_Nozzle_Size_Used.BackColor = System.Drawing.Color.Transparent
        Me.Label_Nozzle_Size_Used.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Nozzle_Size_Used.ForeColor = System.Drawing.Color.Black
        Me.Label_Nozzle_Size_Used.Location = New System.Drawing.Point(680, 525)
        Me.Label_Nozzle_Size_Used.Name = "Label_Nozzle_Size_Used"
        Me.Label_Nozzle_Size_Used.Size = New System.Drawing.Size(36, 20)
        Me.Label_Nozzle_Size_Used.TabIndex = 811
        Me.Label_Nozzle_Size_Used.Text = "mm"
        Me.Label_Nozzle_Size_Used.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label26.Location = New System.Drawing.Point(679, 327)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(124, 20)
        Me.Label26.TabIndex = 812
        Me.Label26.Text = "[% range: 0 - 99]"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Info
        '
        Me.TextBox_Info.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Info.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Info.Location = New System.Drawing.Point(26, 495)
        Me.TextBox_Info.Name = "TextBox_Info"
        Me.TextBox_Info.ReadOnly = True
        Me.TextBox_Info.Size = New System.Drawing.Size(261, 26)
        Me.TextBox_Info.TabIndex = 824
        Me.TextBox_Info.Text = "* Data From Previous Work Sheet"
        '
        'TextBox_Ms
        '
        Me.TextBox_Ms.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox_Ms.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ms.ForeColor = System.Drawing.Color.Black
        Me.TextBox_Ms.Location = New System.Drawing.Point(593, 453)
        Me.TextBox_Ms.Name = "TextBox_Ms"
        Me.TextBox_Ms.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Ms.TabIndex = 826
        Me.TextBox_Ms.Text = ".3"
        Me.TextBox_Ms.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Read_ONLY
        '
        Me.Label_Read_ONLY.AutoSize = True
        Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Yellow
        Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Read_ONLY.Location = New System.Drawing.Point(0, 530)
        Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
        Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
        Me.Label_Read_ONLY.TabIndex = 828
        Me.Label_Read_ONLY.Text = "Read ONLY"
        Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Read_ONLY.Visible = False
        '
        'Label_Dn_Const
        '
        Me.Label_Dn_Const.AutoSize = True
        Me.Label_Dn_Const.BackColor = System.Drawing.Color.White
        Me.Label_Dn_Const.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dn_Const.ForeColor = System.Drawing.Color.Black
        Me.Label_Dn_Const.Location = New System.Drawing.Point(181, 56)
        Me.Label_Dn_Const.Name = "Label_Dn_Const"
        Me.Label_Dn_Const.Size = New System.Drawing.Size(74, 20)
        Me.Label_Dn_Const.TabIndex = 831
        Me.Label_Dn_Const.Text = "0.03575"
        Me.Label_Dn_Const.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Qm
        '
        Me.Label_Qm.BackColor = System.Drawing.Color.White
        Me.Label_Qm.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Qm.Location = New System.Drawing.Point(350, 130)
        Me.Label_Qm.Name = "Label_Qm"
        Me.Label_Qm.Size = New System.Drawing.Size(240, 26)
        Me.Label_Qm.TabIndex = 833
        Me.Label_Qm.Text = "( normally 0.75 acfm @STP )"
        Me.Label_Qm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Button_More_Nz)
        Me.Panel1.Location = New System.Drawing.Point(26, 28)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(614, 462)
        Me.Panel1.TabIndex = 834
        '
        'Button_More_Nz
        '
        Me.Button_More_Nz.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_More_Nz.ForeColor = System.Drawing.Color.Purple
        Me.Button_More_Nz.Location = New System.Drawing.Point(516, 137)
        Me.Button_More_Nz.Name = "Button_More_Nz"
        Me.Button_More_Nz.Size = New System.Drawing.Size(50, 22)
        Me.Button_More_Nz.TabIndex = 835
        Me.Button_More_Nz.Text = "MORE"
        Me.Button_More_Nz.UseVisualStyleBackColor = True
        '
        'Nozzle_Size
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Gainsboro
        Me.BackgroundImage = My.Resources.Resources.backgr03
        Me.ClientSize = New System.Drawing.Size(811, 552)
        Me.Controls.Add(Me.Label_Qm)
        Me.Controls.Add(Me.Label_Dn_Const)
        Me.Controls.Add(Me.Label_Read_ONLY)
        Me.Controls.Add(Me.TextBox_Ms)
        Me.Controls.Add(Me.TextBox_Info)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label_Nozzle_Size_Used)
        Me.Controls.Add(Me.Label_Nozzle_Size_Calculated)
        Me.Controls.Add(Me.TextBox_QM_)
        Me.Controls.Add(Me.TextBox_DEL_P_)
        Me.Controls.Add(Me.Label_Del_P_Avg)
        Me.Controls.Add(Me.Label_Stack_Abs_Pressure)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label_Stack_Temp)
        Me.Controls.Add(Me.TextBox_TM_)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label_Meter_Temp)
        Me.Controls.Add(Me.Label_Abs_Pressure)
        Me.Controls.Add(Me.CheckBox_Stack_Temp_Live)
        Me.Controls.Add(Me.CheckBox_DGM_Temp_Live)
        Me.Controls.Add(Me.CheckBox_Stack_Pressure_Live)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label_Cal_Nozzle)
        Me.Controls.Add(Me.TextBox_Selected_Nozzle_Size)
        Me.Controls.Add(Me.Label_Nozzle_Size)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.TextBox_PS_)
        Me.Controls.Add(Me.TextBox_Md_)
        Me.Controls.Add(Me.TextBox_TS_)
        Me.Controls.Add(Me.TextBox_BWS_)
        Me.Controls.Add(Me.TextBox_BWM_)
        Me.Controls.Add(Me.TextBox_CP_)
        Me.Controls.Add(Me.TextBox_PM_)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Nozzle_Size"
        Me.Text = "Apex_Isomatic/Nozzle_Size"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DEL_P_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PS_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Md_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TS_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_BWS_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_BWM_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_CP_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_TM_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_PM_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_QM_ As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Selected_Nozzle_Size As System.Windows.Forms.TextBox
    Friend WithEvents Label_Nozzle_Size As System.Windows.Forms.Label
    Friend WithEvents Label_Cal_Nozzle As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox_Stack_Pressure_Live As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_DGM_Temp_Live As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Stack_Temp_Live As System.Windows.Forms.CheckBox
    Friend WithEvents Label_Abs_Pressure As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_Meter_Temp As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Temp As System.Windows.Forms.Label
    Friend WithEvents Label_Stack_Abs_Pressure As System.Windows.Forms.Label
    Friend WithEvents Label_Del_P_Avg As System.Windows.Forms.Label
    Friend WithEvents Label_Nozzle_Size_Calculated As System.Windows.Forms.Label
    Friend WithEvents Label_Nozzle_Size_Used As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Info As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Ms As System.Windows.Forms.TextBox
    Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
    Friend WithEvents Label_Dn_Const As System.Windows.Forms.Label
    Friend WithEvents Label_Qm As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_More_Nz As System.Windows.Forms.Button
End Class
