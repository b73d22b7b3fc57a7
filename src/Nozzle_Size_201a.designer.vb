<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nozzle_Size_201a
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
        Me.Button_Debug_English = New System.Windows.Forms.Button
        Me.Button_Debug_Fill_In_Values = New System.Windows.Forms.Button
        Me.Button_Cancel = New System.Windows.Forms.Button
        Me.Button_Accept = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_Vmin_Unit = New System.Windows.Forms.Label
        Me.Label_Vmax_Unit = New System.Windows.Forms.Label
        Me.Label_Dp_Min_Unit = New System.Windows.Forms.Label
        Me.Label_Dp_Max_Unit = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label_dPmax = New System.Windows.Forms.Label
        Me.Label_Vmax = New System.Windows.Forms.Label
        Me.Label_Rmax = New System.Windows.Forms.Label
        Me.Label_dPmin = New System.Windows.Forms.Label
        Me.Label_Vmin = New System.Windows.Forms.Label
        Me.Label_Rmin = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox_Unit_Nozzle_Vel = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox_ISO = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox_Selected_Nozzle_Size = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox_Unit_Actual_Nozzle_Size = New System.Windows.Forms.Label
        Me.Label_Copy_From_Ideal = New System.Windows.Forms.Label
        Me.TextBox_Delta_H_Target = New System.Windows.Forms.TextBox
        Me.TextBox_Nozzle_Vel = New System.Windows.Forms.TextBox
        Me.Label_Unit_Delta_H_Target = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_Mw_Unit = New System.Windows.Forms.Label
        Me.Label_Mw = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label_Cp = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label_u = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label_Unit_Bws = New System.Windows.Forms.Label
        Me.Label_Unit_Del_H = New System.Windows.Forms.Label
        Me.Label_Unit_Pb = New System.Windows.Forms.Label
        Me.Label_Unit_Ps = New System.Windows.Forms.Label
        Me.Label_Unit_Ts = New System.Windows.Forms.Label
        Me.Label_Unit_Tm = New System.Windows.Forms.Label
        Me.Label_Bws = New System.Windows.Forms.Label
        Me.Label_Del_H = New System.Windows.Forms.Label
        Me.Label_Pb = New System.Windows.Forms.Label
        Me.Label_Ps = New System.Windows.Forms.Label
        Me.Label_Ts = New System.Windows.Forms.Label
        Me.Label_Tm = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox_Ideal_Nozzle_Size = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox_D50_Cut_Size = New System.Windows.Forms.TextBox
        Me.Label_Unit_D50_Cut_Size = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox_Unit_Ideal_Nozzle_Size = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox_Velocity = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label_Unit_Velocity = New System.Windows.Forms.Label
        Me.TextBox_Qs_LPM = New System.Windows.Forms.TextBox
        Me.TextBox_Qs = New System.Windows.Forms.TextBox
        Me.Label_Unit_Qs_3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_Unit_Qs = New System.Windows.Forms.Label
        Me.Label_Unit_Qs_2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button_Debug_English
        '
        Me.Button_Debug_English.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug_English.Location = New System.Drawing.Point(444, 512)
        Me.Button_Debug_English.Name = "Button_Debug_English"
        Me.Button_Debug_English.Size = New System.Drawing.Size(150, 28)
        Me.Button_Debug_English.TabIndex = 801
        Me.Button_Debug_English.Text = "DEBUG: English"
        Me.Button_Debug_English.UseVisualStyleBackColor = True
        Me.Button_Debug_English.Visible = False
        '
        'Button_Debug_Fill_In_Values
        '
        Me.Button_Debug_Fill_In_Values.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Debug_Fill_In_Values.Location = New System.Drawing.Point(270, 512)
        Me.Button_Debug_Fill_In_Values.Name = "Button_Debug_Fill_In_Values"
        Me.Button_Debug_Fill_In_Values.Size = New System.Drawing.Size(150, 28)
        Me.Button_Debug_Fill_In_Values.TabIndex = 800
        Me.Button_Debug_Fill_In_Values.Text = "DEBUG: Fill in values"
        Me.Button_Debug_Fill_In_Values.UseVisualStyleBackColor = True
        Me.Button_Debug_Fill_In_Values.Visible = False
        '
        'Button_Cancel
        '
        Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Cancel.Location = New System.Drawing.Point(672, 513)
        Me.Button_Cancel.Name = "Button_Cancel"
        Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
        Me.Button_Cancel.TabIndex = 798
        Me.Button_Cancel.Text = "Cancel"
        Me.Button_Cancel.UseVisualStyleBackColor = True
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(756, 512)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
        Me.Button_Accept.TabIndex = 799
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.Controls.Add(Me.Label19)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label_Vmin_Unit)
        Me.Panel2.Controls.Add(Me.Label_Vmax_Unit)
        Me.Panel2.Controls.Add(Me.Label_Dp_Min_Unit)
        Me.Panel2.Controls.Add(Me.Label_Dp_Max_Unit)
        Me.Panel2.Controls.Add(Me.Label42)
        Me.Panel2.Controls.Add(Me.Label41)
        Me.Panel2.Controls.Add(Me.Label39)
        Me.Panel2.Controls.Add(Me.Label38)
        Me.Panel2.Controls.Add(Me.Label37)
        Me.Panel2.Controls.Add(Me.Label27)
        Me.Panel2.Controls.Add(Me.Label_dPmax)
        Me.Panel2.Controls.Add(Me.Label_Vmax)
        Me.Panel2.Controls.Add(Me.Label_Rmax)
        Me.Panel2.Controls.Add(Me.Label_dPmin)
        Me.Panel2.Controls.Add(Me.Label_Vmin)
        Me.Panel2.Controls.Add(Me.Label_Rmin)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label35)
        Me.Panel2.Controls.Add(Me.TextBox_Unit_Nozzle_Vel)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.TextBox_Delta_H_Target)
        Me.Panel2.Controls.Add(Me.TextBox_Nozzle_Vel)
        Me.Panel2.Controls.Add(Me.Label_Unit_Delta_H_Target)
        Me.Panel2.Controls.Add(Me.Label28)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label25)
        Me.Panel2.Controls.Add(Me.Label26)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label53)
        Me.Panel2.Controls.Add(Me.Label32)
        Me.Panel2.Location = New System.Drawing.Point(9, 201)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(880, 306)
        Me.Panel2.TabIndex = 796
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(341, 220)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 15)
        Me.Label19.TabIndex = 861
        Me.Label19.Text = "{using English Units}"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(341, 123)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 15)
        Me.Label15.TabIndex = 860
        Me.Label15.Text = "{using English Units}"
        '
        'Label_Vmin_Unit
        '
        Me.Label_Vmin_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vmin_Unit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Vmin_Unit.Location = New System.Drawing.Point(435, 163)
        Me.Label_Vmin_Unit.Name = "Label_Vmin_Unit"
        Me.Label_Vmin_Unit.Size = New System.Drawing.Size(68, 15)
        Me.Label_Vmin_Unit.TabIndex = 859
        Me.Label_Vmin_Unit.Text = "{ft/sec}"
        Me.Label_Vmin_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vmax_Unit
        '
        Me.Label_Vmax_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vmax_Unit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Vmax_Unit.Location = New System.Drawing.Point(435, 256)
        Me.Label_Vmax_Unit.Name = "Label_Vmax_Unit"
        Me.Label_Vmax_Unit.Size = New System.Drawing.Size(68, 15)
        Me.Label_Vmax_Unit.TabIndex = 858
        Me.Label_Vmax_Unit.Text = "{ft/sec}"
        Me.Label_Vmax_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Dp_Min_Unit
        '
        Me.Label_Dp_Min_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dp_Min_Unit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Dp_Min_Unit.Location = New System.Drawing.Point(435, 183)
        Me.Label_Dp_Min_Unit.Name = "Label_Dp_Min_Unit"
        Me.Label_Dp_Min_Unit.Size = New System.Drawing.Size(68, 15)
        Me.Label_Dp_Min_Unit.TabIndex = 857
        Me.Label_Dp_Min_Unit.Text = "{in-H2O}"
        Me.Label_Dp_Min_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Dp_Max_Unit
        '
        Me.Label_Dp_Max_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dp_Max_Unit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Dp_Max_Unit.Location = New System.Drawing.Point(435, 276)
        Me.Label_Dp_Max_Unit.Name = "Label_Dp_Max_Unit"
        Me.Label_Dp_Max_Unit.Size = New System.Drawing.Size(68, 15)
        Me.Label_Dp_Max_Unit.TabIndex = 856
        Me.Label_Dp_Max_Unit.Text = "{in-H2O}"
        Me.Label_Dp_Max_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label42.Location = New System.Drawing.Point(564, 278)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(46, 13)
        Me.Label42.TabIndex = 855
        Me.Label42.Text = "{Eq. 23}"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(562, 258)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(67, 13)
        Me.Label41.TabIndex = 854
        Me.Label41.Text = "{Eq. 20 - 21}"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(563, 185)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(46, 13)
        Me.Label39.TabIndex = 853
        Me.Label39.Text = "{Eq. 22}"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(562, 165)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(67, 13)
        Me.Label38.TabIndex = 852
        Me.Label38.Text = "{Eq. 18 - 19}"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(562, 238)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(46, 13)
        Me.Label37.TabIndex = 851
        Me.Label37.Text = "{Eq. 17}"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(562, 145)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(46, 13)
        Me.Label27.TabIndex = 850
        Me.Label27.Text = "{Eq. 16}"
        '
        'Label_dPmax
        '
        Me.Label_dPmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_dPmax.Location = New System.Drawing.Point(496, 278)
        Me.Label_dPmax.Name = "Label_dPmax"
        Me.Label_dPmax.Size = New System.Drawing.Size(64, 13)
        Me.Label_dPmax.TabIndex = 849
        Me.Label_dPmax.Text = "."
        Me.Label_dPmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vmax
        '
        Me.Label_Vmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vmax.Location = New System.Drawing.Point(496, 258)
        Me.Label_Vmax.Name = "Label_Vmax"
        Me.Label_Vmax.Size = New System.Drawing.Size(64, 13)
        Me.Label_Vmax.TabIndex = 848
        Me.Label_Vmax.Text = "."
        Me.Label_Vmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Rmax
        '
        Me.Label_Rmax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rmax.Location = New System.Drawing.Point(496, 238)
        Me.Label_Rmax.Name = "Label_Rmax"
        Me.Label_Rmax.Size = New System.Drawing.Size(64, 13)
        Me.Label_Rmax.TabIndex = 847
        Me.Label_Rmax.Text = "."
        Me.Label_Rmax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_dPmin
        '
        Me.Label_dPmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_dPmin.Location = New System.Drawing.Point(498, 185)
        Me.Label_dPmin.Name = "Label_dPmin"
        Me.Label_dPmin.Size = New System.Drawing.Size(64, 13)
        Me.Label_dPmin.TabIndex = 846
        Me.Label_dPmin.Text = "."
        Me.Label_dPmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Vmin
        '
        Me.Label_Vmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Vmin.Location = New System.Drawing.Point(496, 165)
        Me.Label_Vmin.Name = "Label_Vmin"
        Me.Label_Vmin.Size = New System.Drawing.Size(64, 13)
        Me.Label_Vmin.TabIndex = 845
        Me.Label_Vmin.Text = "."
        Me.Label_Vmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Rmin
        '
        Me.Label_Rmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rmin.Location = New System.Drawing.Point(496, 145)
        Me.Label_Rmin.Name = "Label_Rmin"
        Me.Label_Rmin.Size = New System.Drawing.Size(64, 13)
        Me.Label_Rmin.TabIndex = 844
        Me.Label_Rmin.Text = "."
        Me.Label_Rmin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(647, 87)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(120, 15)
        Me.Label11.TabIndex = 843
        Me.Label11.Text = "{using English Units}"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(771, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 13)
        Me.Label9.TabIndex = 841
        Me.Label9.Text = "{Eq. 15 modified}"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(708, 217)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(151, 44)
        Me.Label35.TabIndex = 821
        Me.Label35.Text = "Target Delta_H at average stack Temp.:"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Unit_Nozzle_Vel
        '
        Me.TextBox_Unit_Nozzle_Vel.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Unit_Nozzle_Vel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Unit_Nozzle_Vel.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Unit_Nozzle_Vel.Location = New System.Drawing.Point(802, 130)
        Me.TextBox_Unit_Nozzle_Vel.Name = "TextBox_Unit_Nozzle_Vel"
        Me.TextBox_Unit_Nozzle_Vel.Size = New System.Drawing.Size(64, 20)
        Me.TextBox_Unit_Nozzle_Vel.TabIndex = 818
        Me.TextBox_Unit_Nozzle_Vel.Text = "ft/sec"
        Me.TextBox_Unit_Nozzle_Vel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Lavender
        Me.Panel3.Controls.Add(Me.Label36)
        Me.Panel3.Controls.Add(Me.TextBox_ISO)
        Me.Panel3.Controls.Add(Me.Label34)
        Me.Panel3.Controls.Add(Me.TextBox_Selected_Nozzle_Size)
        Me.Panel3.Controls.Add(Me.Label33)
        Me.Panel3.Controls.Add(Me.TextBox_Unit_Actual_Nozzle_Size)
        Me.Panel3.Controls.Add(Me.Label_Copy_From_Ideal)
        Me.Panel3.Location = New System.Drawing.Point(567, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(289, 67)
        Me.Panel3.TabIndex = 815
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(235, 64)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(48, 20)
        Me.Label36.TabIndex = 825
        Me.Label36.Text = "%"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label36.Visible = False
        '
        'TextBox_ISO
        '
        Me.TextBox_ISO.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_ISO.Enabled = False
        Me.TextBox_ISO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_ISO.ForeColor = System.Drawing.Color.Black
        Me.TextBox_ISO.Location = New System.Drawing.Point(152, 61)
        Me.TextBox_ISO.Name = "TextBox_ISO"
        Me.TextBox_ISO.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_ISO.TabIndex = 821
        Me.TextBox_ISO.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_ISO.Visible = False
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(112, 64)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(40, 20)
        Me.Label34.TabIndex = 822
        Me.Label34.Text = "ISO"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.Visible = False
        '
        'TextBox_Selected_Nozzle_Size
        '
        Me.TextBox_Selected_Nozzle_Size.BackColor = System.Drawing.Color.White
        Me.TextBox_Selected_Nozzle_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Selected_Nozzle_Size.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Selected_Nozzle_Size.Location = New System.Drawing.Point(152, 27)
        Me.TextBox_Selected_Nozzle_Size.Name = "TextBox_Selected_Nozzle_Size"
        Me.TextBox_Selected_Nozzle_Size.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Selected_Nozzle_Size.TabIndex = 813
        Me.TextBox_Selected_Nozzle_Size.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(90, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 17)
        Me.Label33.TabIndex = 820
        Me.Label33.Text = "(Actual)"
        '
        'TextBox_Unit_Actual_Nozzle_Size
        '
        Me.TextBox_Unit_Actual_Nozzle_Size.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Unit_Actual_Nozzle_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Unit_Actual_Nozzle_Size.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Unit_Actual_Nozzle_Size.Location = New System.Drawing.Point(235, 29)
        Me.TextBox_Unit_Actual_Nozzle_Size.Name = "TextBox_Unit_Actual_Nozzle_Size"
        Me.TextBox_Unit_Actual_Nozzle_Size.Size = New System.Drawing.Size(48, 20)
        Me.TextBox_Unit_Actual_Nozzle_Size.TabIndex = 814
        Me.TextBox_Unit_Actual_Nozzle_Size.Text = "mm"
        Me.TextBox_Unit_Actual_Nozzle_Size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Copy_From_Ideal
        '
        Me.Label_Copy_From_Ideal.BackColor = System.Drawing.Color.Transparent
        Me.Label_Copy_From_Ideal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Copy_From_Ideal.Location = New System.Drawing.Point(13, 2)
        Me.Label_Copy_From_Ideal.Name = "Label_Copy_From_Ideal"
        Me.Label_Copy_From_Ideal.Size = New System.Drawing.Size(265, 20)
        Me.Label_Copy_From_Ideal.TabIndex = 790
        Me.Label_Copy_From_Ideal.Text = "Test Actual Nozzle Size (Dn):"
        Me.Label_Copy_From_Ideal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Delta_H_Target
        '
        Me.TextBox_Delta_H_Target.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Delta_H_Target.Enabled = False
        Me.TextBox_Delta_H_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Delta_H_Target.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Delta_H_Target.Location = New System.Drawing.Point(719, 262)
        Me.TextBox_Delta_H_Target.Name = "TextBox_Delta_H_Target"
        Me.TextBox_Delta_H_Target.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Delta_H_Target.TabIndex = 819
        Me.TextBox_Delta_H_Target.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Nozzle_Vel
        '
        Me.TextBox_Nozzle_Vel.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Nozzle_Vel.Enabled = False
        Me.TextBox_Nozzle_Vel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Nozzle_Vel.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Nozzle_Vel.Location = New System.Drawing.Point(717, 128)
        Me.TextBox_Nozzle_Vel.Name = "TextBox_Nozzle_Vel"
        Me.TextBox_Nozzle_Vel.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Nozzle_Vel.TabIndex = 814
        Me.TextBox_Nozzle_Vel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Unit_Delta_H_Target
        '
        Me.Label_Unit_Delta_H_Target.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Delta_H_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Delta_H_Target.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Delta_H_Target.Location = New System.Drawing.Point(802, 265)
        Me.Label_Unit_Delta_H_Target.Name = "Label_Unit_Delta_H_Target"
        Me.Label_Unit_Delta_H_Target.Size = New System.Drawing.Size(87, 20)
        Me.Label_Unit_Delta_H_Target.TabIndex = 820
        Me.Label_Unit_Delta_H_Target.Text = "mmH2O"
        Me.Label_Unit_Delta_H_Target.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(564, 106)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(281, 18)
        Me.Label28.TabIndex = 812
        Me.Label28.Text = "Nozzle Velocity, Vn = Qs / 60*Pi*(Dn/2)^2"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(20, 276)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(386, 17)
        Me.Label23.TabIndex = 808
        Me.Label23.Text = "C. dP maximum = 1.3686E-4 * (Ps x Mw / Ts) * [Vmax / Cp]^2"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(20, 256)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(356, 17)
        Me.Label24.TabIndex = 807
        Me.Label24.Text = "B. V maximum =  Vn x 1.5 or if Rmax < 1.5 Vn x Rmax    "
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(10, 215)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(282, 20)
        Me.Label25.TabIndex = 806
        Me.Label25.Text = "Maximum Velocity Calculations:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(20, 236)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(476, 17)
        Me.Label26.TabIndex = 805
        Me.Label26.Text = "A. R maximum = 0.4457 + [0.5690 + ((0.2603 x Qs^1/2 x µs) / Vn^1.5)]^1/2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(20, 183)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(380, 17)
        Me.Label13.TabIndex = 791
        Me.Label13.Text = "C. dP minimum = 1.3686E-4 * (Ps x Mw / Ts) * [Vmin / Cp]^2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(20, 163)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(417, 17)
        Me.Label12.TabIndex = 790
        Me.Label12.Text = "B. V minimum = Vn x Rmin  or  Vn x 0.5 if Rmin < 0.5 or imaginary"
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(10, 120)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(282, 20)
        Me.Label53.TabIndex = 789
        Me.Label53.Text = "Minimum Velocity Calculations:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(20, 143)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(465, 17)
        Me.Label32.TabIndex = 759
        Me.Label32.Text = "A. R minimum = 0.2457 + [0.3072 - (0.2603 x Qs^1/2 x µs) / Vn^1.5)]^1/2"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label_Mw_Unit)
        Me.Panel1.Controls.Add(Me.Label_Mw)
        Me.Panel1.Controls.Add(Me.Label45)
        Me.Panel1.Controls.Add(Me.Label_Cp)
        Me.Panel1.Controls.Add(Me.Label40)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label_u)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label52)
        Me.Panel1.Controls.Add(Me.Label_Unit_Bws)
        Me.Panel1.Controls.Add(Me.Label_Unit_Del_H)
        Me.Panel1.Controls.Add(Me.Label_Unit_Pb)
        Me.Panel1.Controls.Add(Me.Label_Unit_Ps)
        Me.Panel1.Controls.Add(Me.Label_Unit_Ts)
        Me.Panel1.Controls.Add(Me.Label_Unit_Tm)
        Me.Panel1.Controls.Add(Me.Label_Bws)
        Me.Panel1.Controls.Add(Me.Label_Del_H)
        Me.Panel1.Controls.Add(Me.Label_Pb)
        Me.Panel1.Controls.Add(Me.Label_Ps)
        Me.Panel1.Controls.Add(Me.Label_Ts)
        Me.Panel1.Controls.Add(Me.Label_Tm)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.TextBox_Ideal_Nozzle_Size)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TextBox_D50_Cut_Size)
        Me.Panel1.Controls.Add(Me.Label_Unit_D50_Cut_Size)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.TextBox_Unit_Ideal_Nozzle_Size)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.TextBox_Velocity)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label_Unit_Velocity)
        Me.Panel1.Controls.Add(Me.TextBox_Qs_LPM)
        Me.Panel1.Controls.Add(Me.TextBox_Qs)
        Me.Panel1.Controls.Add(Me.Label_Unit_Qs_3)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label_Unit_Qs)
        Me.Panel1.Controls.Add(Me.Label_Unit_Qs_2)
        Me.Panel1.Location = New System.Drawing.Point(8, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(881, 162)
        Me.Panel1.TabIndex = 795
        '
        'Label_Mw_Unit
        '
        Me.Label_Mw_Unit.AutoSize = True
        Me.Label_Mw_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mw_Unit.Location = New System.Drawing.Point(652, 66)
        Me.Label_Mw_Unit.Name = "Label_Mw_Unit"
        Me.Label_Mw_Unit.Size = New System.Drawing.Size(53, 13)
        Me.Label_Mw_Unit.TabIndex = 850
        Me.Label_Mw_Unit.Text = "lb/lb-mole"
        '
        'Label_Mw
        '
        Me.Label_Mw.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mw.Location = New System.Drawing.Point(613, 66)
        Me.Label_Mw.Name = "Label_Mw"
        Me.Label_Mw.Size = New System.Drawing.Size(40, 13)
        Me.Label_Mw.TabIndex = 849
        Me.Label_Mw.Text = "111.1"
        Me.Label_Mw.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(593, 66)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(27, 13)
        Me.Label45.TabIndex = 848
        Me.Label45.Text = "Mw:"
        '
        'Label_Cp
        '
        Me.Label_Cp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Cp.Location = New System.Drawing.Point(756, 66)
        Me.Label_Cp.Name = "Label_Cp"
        Me.Label_Cp.Size = New System.Drawing.Size(40, 13)
        Me.Label_Cp.TabIndex = 847
        Me.Label_Cp.Text = "111.1"
        Me.Label_Cp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(736, 66)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(23, 13)
        Me.Label40.TabIndex = 846
        Me.Label40.Text = "Cp:"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(524, 66)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(57, 13)
        Me.Label30.TabIndex = 845
        Me.Label30.Text = "micropoise"
        '
        'Label_u
        '
        Me.Label_u.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_u.Location = New System.Drawing.Point(483, 66)
        Me.Label_u.Name = "Label_u"
        Me.Label_u.Size = New System.Drawing.Size(40, 13)
        Me.Label_u.TabIndex = 844
        Me.Label_u.Text = "111.1"
        Me.Label_u.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(466, 66)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 13)
        Me.Label29.TabIndex = 843
        Me.Label29.Text = "u:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(68, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(120, 15)
        Me.Label5.TabIndex = 842
        Me.Label5.Text = "{using English Units}"
        Me.Label5.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(685, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 15)
        Me.Label3.TabIndex = 841
        Me.Label3.Text = "{using English Units}"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label52.Location = New System.Drawing.Point(637, 109)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(46, 13)
        Me.Label52.TabIndex = 840
        Me.Label52.Text = "{Eq. 14}"
        '
        'Label_Unit_Bws
        '
        Me.Label_Unit_Bws.AutoSize = True
        Me.Label_Unit_Bws.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Bws.Location = New System.Drawing.Point(788, 41)
        Me.Label_Unit_Bws.Name = "Label_Unit_Bws"
        Me.Label_Unit_Bws.Size = New System.Drawing.Size(0, 13)
        Me.Label_Unit_Bws.TabIndex = 839
        '
        'Label_Unit_Del_H
        '
        Me.Label_Unit_Del_H.AutoSize = True
        Me.Label_Unit_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Del_H.Location = New System.Drawing.Point(792, 16)
        Me.Label_Unit_Del_H.Name = "Label_Unit_Del_H"
        Me.Label_Unit_Del_H.Size = New System.Drawing.Size(45, 13)
        Me.Label_Unit_Del_H.TabIndex = 838
        Me.Label_Unit_Del_H.Text = "mmH2O"
        '
        'Label_Unit_Pb
        '
        Me.Label_Unit_Pb.AutoSize = True
        Me.Label_Unit_Pb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Pb.Location = New System.Drawing.Point(652, 41)
        Me.Label_Unit_Pb.Name = "Label_Unit_Pb"
        Me.Label_Unit_Pb.Size = New System.Drawing.Size(37, 13)
        Me.Label_Unit_Pb.TabIndex = 837
        Me.Label_Unit_Pb.Text = "mmHg"
        '
        'Label_Unit_Ps
        '
        Me.Label_Unit_Ps.AutoSize = True
        Me.Label_Unit_Ps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Ps.Location = New System.Drawing.Point(652, 16)
        Me.Label_Unit_Ps.Name = "Label_Unit_Ps"
        Me.Label_Unit_Ps.Size = New System.Drawing.Size(37, 13)
        Me.Label_Unit_Ps.TabIndex = 836
        Me.Label_Unit_Ps.Text = "mmHg"
        '
        'Label_Unit_Ts
        '
        Me.Label_Unit_Ts.AutoSize = True
        Me.Label_Unit_Ts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Ts.Location = New System.Drawing.Point(521, 41)
        Me.Label_Unit_Ts.Name = "Label_Unit_Ts"
        Me.Label_Unit_Ts.Size = New System.Drawing.Size(18, 13)
        Me.Label_Unit_Ts.TabIndex = 835
        Me.Label_Unit_Ts.Text = "°C"
        '
        'Label_Unit_Tm
        '
        Me.Label_Unit_Tm.AutoSize = True
        Me.Label_Unit_Tm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Tm.Location = New System.Drawing.Point(521, 16)
        Me.Label_Unit_Tm.Name = "Label_Unit_Tm"
        Me.Label_Unit_Tm.Size = New System.Drawing.Size(18, 13)
        Me.Label_Unit_Tm.TabIndex = 834
        Me.Label_Unit_Tm.Text = "°C"
        '
        'Label_Bws
        '
        Me.Label_Bws.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bws.Location = New System.Drawing.Point(756, 41)
        Me.Label_Bws.Name = "Label_Bws"
        Me.Label_Bws.Size = New System.Drawing.Size(40, 13)
        Me.Label_Bws.TabIndex = 833
        Me.Label_Bws.Text = "111.1"
        Me.Label_Bws.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H
        '
        Me.Label_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H.Location = New System.Drawing.Point(754, 16)
        Me.Label_Del_H.Name = "Label_Del_H"
        Me.Label_Del_H.Size = New System.Drawing.Size(40, 13)
        Me.Label_Del_H.TabIndex = 832
        Me.Label_Del_H.Text = "111.1"
        Me.Label_Del_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pb
        '
        Me.Label_Pb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pb.Location = New System.Drawing.Point(613, 41)
        Me.Label_Pb.Name = "Label_Pb"
        Me.Label_Pb.Size = New System.Drawing.Size(40, 13)
        Me.Label_Pb.TabIndex = 831
        Me.Label_Pb.Text = "111.1"
        Me.Label_Pb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Ps
        '
        Me.Label_Ps.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ps.Location = New System.Drawing.Point(613, 16)
        Me.Label_Ps.Name = "Label_Ps"
        Me.Label_Ps.Size = New System.Drawing.Size(40, 13)
        Me.Label_Ps.TabIndex = 830
        Me.Label_Ps.Text = "111.1"
        Me.Label_Ps.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Ts
        '
        Me.Label_Ts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ts.Location = New System.Drawing.Point(483, 41)
        Me.Label_Ts.Name = "Label_Ts"
        Me.Label_Ts.Size = New System.Drawing.Size(40, 13)
        Me.Label_Ts.TabIndex = 829
        Me.Label_Ts.Text = "111.1"
        Me.Label_Ts.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Tm
        '
        Me.Label_Tm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tm.Location = New System.Drawing.Point(483, 16)
        Me.Label_Tm.Name = "Label_Tm"
        Me.Label_Tm.Size = New System.Drawing.Size(40, 13)
        Me.Label_Tm.TabIndex = 828
        Me.Label_Tm.Text = "111.1"
        Me.Label_Tm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(729, 41)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 825
        Me.Label16.Text = "Bws:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(727, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 13)
        Me.Label20.TabIndex = 824
        Me.Label20.Text = "delH:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(593, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 13)
        Me.Label7.TabIndex = 823
        Me.Label7.Text = "Pb:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(593, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(22, 13)
        Me.Label14.TabIndex = 822
        Me.Label14.Text = "Ps:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(462, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 821
        Me.Label2.Text = "Ts:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(462, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(25, 13)
        Me.Label1.TabIndex = 820
        Me.Label1.Text = "Tm:"
        '
        'TextBox_Ideal_Nozzle_Size
        '
        Me.TextBox_Ideal_Nozzle_Size.BackColor = System.Drawing.Color.White
        Me.TextBox_Ideal_Nozzle_Size.Enabled = False
        Me.TextBox_Ideal_Nozzle_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Ideal_Nozzle_Size.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Ideal_Nozzle_Size.Location = New System.Drawing.Point(719, 125)
        Me.TextBox_Ideal_Nozzle_Size.Name = "TextBox_Ideal_Nozzle_Size"
        Me.TextBox_Ideal_Nozzle_Size.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Ideal_Nozzle_Size.TabIndex = 811
        Me.TextBox_Ideal_Nozzle_Size.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(666, 128)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(55, 17)
        Me.Label31.TabIndex = 819
        Me.Label31.Text = "(Ideal)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(37, 98)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(344, 15)
        Me.Label22.TabIndex = 813
        Me.Label22.Text = "Calculated target meter flowrate to maintain 10 µ cut size D50:"
        Me.Label22.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(18, 97)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 17)
        Me.Label8.TabIndex = 818
        Me.Label8.Text = "C."
        Me.Label8.Visible = False
        '
        'TextBox_D50_Cut_Size
        '
        Me.TextBox_D50_Cut_Size.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_D50_Cut_Size.Enabled = False
        Me.TextBox_D50_Cut_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_D50_Cut_Size.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_D50_Cut_Size.Location = New System.Drawing.Point(259, 136)
        Me.TextBox_D50_Cut_Size.Name = "TextBox_D50_Cut_Size"
        Me.TextBox_D50_Cut_Size.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_D50_Cut_Size.TabIndex = 816
        Me.TextBox_D50_Cut_Size.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_D50_Cut_Size.Visible = False
        '
        'Label_Unit_D50_Cut_Size
        '
        Me.Label_Unit_D50_Cut_Size.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_D50_Cut_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_D50_Cut_Size.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_D50_Cut_Size.Location = New System.Drawing.Point(342, 137)
        Me.Label_Unit_D50_Cut_Size.Name = "Label_Unit_D50_Cut_Size"
        Me.Label_Unit_D50_Cut_Size.Size = New System.Drawing.Size(64, 20)
        Me.Label_Unit_D50_Cut_Size.TabIndex = 817
        Me.Label_Unit_D50_Cut_Size.Text = "DSLPM"
        Me.Label_Unit_D50_Cut_Size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Unit_D50_Cut_Size.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(38, 118)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(272, 13)
        Me.Label21.TabIndex = 814
        Me.Label21.Text = "D50 = Qs x Tm / Ts x Ps / (Pb + delH / 13.6) x (1 - Bws)"
        Me.Label21.Visible = False
        '
        'TextBox_Unit_Ideal_Nozzle_Size
        '
        Me.TextBox_Unit_Ideal_Nozzle_Size.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Unit_Ideal_Nozzle_Size.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Unit_Ideal_Nozzle_Size.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Unit_Ideal_Nozzle_Size.Location = New System.Drawing.Point(802, 127)
        Me.TextBox_Unit_Ideal_Nozzle_Size.Name = "TextBox_Unit_Ideal_Nozzle_Size"
        Me.TextBox_Unit_Ideal_Nozzle_Size.Size = New System.Drawing.Size(48, 20)
        Me.TextBox_Unit_Ideal_Nozzle_Size.TabIndex = 812
        Me.TextBox_Unit_Ideal_Nozzle_Size.Text = "mm"
        Me.TextBox_Unit_Ideal_Nozzle_Size.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(497, 109)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(133, 13)
        Me.Label17.TabIndex = 809
        Me.Label17.Text = "Dn = (3.056 * Qs / Vs)^0.5"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(477, 87)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(133, 17)
        Me.Label18.TabIndex = 808
        Me.Label18.Text = "C. Ideal nozzle size:"
        '
        'TextBox_Velocity
        '
        Me.TextBox_Velocity.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Velocity.Enabled = False
        Me.TextBox_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Velocity.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Velocity.Location = New System.Drawing.Point(278, 66)
        Me.TextBox_Velocity.Name = "TextBox_Velocity"
        Me.TextBox_Velocity.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Velocity.TabIndex = 807
        Me.TextBox_Velocity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 73)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(174, 17)
        Me.Label10.TabIndex = 804
        Me.Label10.Text = "B. Vs, Gas Velocity, ft/sec."
        '
        'Label_Unit_Velocity
        '
        Me.Label_Unit_Velocity.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Velocity.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Velocity.Location = New System.Drawing.Point(361, 67)
        Me.Label_Unit_Velocity.Name = "Label_Unit_Velocity"
        Me.Label_Unit_Velocity.Size = New System.Drawing.Size(70, 20)
        Me.Label_Unit_Velocity.TabIndex = 802
        Me.Label_Unit_Velocity.Text = "m/s"
        Me.Label_Unit_Velocity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Qs_LPM
        '
        Me.TextBox_Qs_LPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Qs_LPM.Enabled = False
        Me.TextBox_Qs_LPM.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Qs_LPM.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Qs_LPM.Location = New System.Drawing.Point(278, 33)
        Me.TextBox_Qs_LPM.Name = "TextBox_Qs_LPM"
        Me.TextBox_Qs_LPM.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Qs_LPM.TabIndex = 799
        Me.TextBox_Qs_LPM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Qs
        '
        Me.TextBox_Qs.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Qs.Enabled = False
        Me.TextBox_Qs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Qs.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Qs.Location = New System.Drawing.Point(278, 8)
        Me.TextBox_Qs.Name = "TextBox_Qs"
        Me.TextBox_Qs.Size = New System.Drawing.Size(82, 26)
        Me.TextBox_Qs.TabIndex = 798
        Me.TextBox_Qs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Unit_Qs_3
        '
        Me.Label_Unit_Qs_3.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Qs_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Qs_3.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Qs_3.Location = New System.Drawing.Point(361, 39)
        Me.Label_Unit_Qs_3.Name = "Label_Unit_Qs_3"
        Me.Label_Unit_Qs_3.Size = New System.Drawing.Size(93, 20)
        Me.Label_Unit_Qs_3.TabIndex = 800
        Me.Label_Unit_Qs_3.Text = "liters/min"
        Me.Label_Unit_Qs_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(333, 17)
        Me.Label4.TabIndex = 795
        Me.Label4.Text = "A. Qs, Gas Flow Rate in Cyclone Separator, ft3/min."
        '
        'Label_Unit_Qs
        '
        Me.Label_Unit_Qs.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Qs.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Qs.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Qs.Location = New System.Drawing.Point(361, 7)
        Me.Label_Unit_Qs.Name = "Label_Unit_Qs"
        Me.Label_Unit_Qs.Size = New System.Drawing.Size(70, 20)
        Me.Label_Unit_Qs.TabIndex = 793
        Me.Label_Unit_Qs.Text = "m3/min"
        Me.Label_Unit_Qs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Unit_Qs_2
        '
        Me.Label_Unit_Qs_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Unit_Qs_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Qs_2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Unit_Qs_2.Location = New System.Drawing.Point(377, 20)
        Me.Label_Unit_Qs_2.Name = "Label_Unit_Qs_2"
        Me.Label_Unit_Qs_2.Size = New System.Drawing.Size(32, 20)
        Me.Label_Unit_Qs_2.TabIndex = 801
        Me.Label_Unit_Qs_2.Text = "or"
        Me.Label_Unit_Qs_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(333, 5)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(282, 20)
        Me.Label6.TabIndex = 790
        Me.Label6.Text = "Ideal Nozzle Size Calculation:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 350
        '
        'Nozzle_Size_201a
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(898, 552)
        Me.Controls.Add(Me.Button_Debug_English)
        Me.Controls.Add(Me.Button_Debug_Fill_In_Values)
        Me.Controls.Add(Me.Button_Cancel)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Nozzle_Size_201a"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button_Debug_English As System.Windows.Forms.Button
    Friend WithEvents Button_Debug_Fill_In_Values As System.Windows.Forms.Button
    Friend WithEvents Button_Cancel As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Ideal_Nozzle_Size As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Unit_Ideal_Nozzle_Size As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Velocity As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Velocity As System.Windows.Forms.Label
    Friend WithEvents TextBox_Qs_LPM As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Qs As System.Windows.Forms.TextBox
    Friend WithEvents Label_Unit_Qs_3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Qs As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Qs_2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_D50_Cut_Size As System.Windows.Forms.TextBox
    Friend WithEvents Label_Unit_D50_Cut_Size As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Nozzle_Vel As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_ISO As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Selected_Nozzle_Size As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Unit_Actual_Nozzle_Size As System.Windows.Forms.Label
    Friend WithEvents Label_Copy_From_Ideal As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Unit_Nozzle_Vel As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Bws As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Del_H As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Pb As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Ps As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Ts As System.Windows.Forms.Label
    Friend WithEvents Label_Unit_Tm As System.Windows.Forms.Label
    Friend WithEvents Label_Bws As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H As System.Windows.Forms.Label
    Friend WithEvents Label_Pb As System.Windows.Forms.Label
    Friend WithEvents Label_Ps As System.Windows.Forms.Label
    Friend WithEvents Label_Ts As System.Windows.Forms.Label
    Friend WithEvents Label_Tm As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TextBox_Delta_H_Target As System.Windows.Forms.TextBox
    Friend WithEvents Label_Unit_Delta_H_Target As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label_dPmax As System.Windows.Forms.Label
    Friend WithEvents Label_Vmax As System.Windows.Forms.Label
    Friend WithEvents Label_Rmax As System.Windows.Forms.Label
    Friend WithEvents Label_dPmin As System.Windows.Forms.Label
    Friend WithEvents Label_Vmin As System.Windows.Forms.Label
    Friend WithEvents Label_Rmin As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label_u As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label_Cp As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label_Mw_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Mw As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label_Dp_Min_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Dp_Max_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Vmin_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Vmax_Unit As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
End Class
