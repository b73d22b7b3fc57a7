Partial Class WelteTra
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Button_Accept
        '
        Button_Accept.Size = New System.Drawing.Size(111, 29)
        Button_Accept.TabIndex = 689
        Button_Accept.Text = "Accept"
        Button_Accept.UseVisualStyleBackColor = True
        '
        'Panel_1
        '
        Panel_1.BackColor = System.Drawing.Color.Honeydew
        Panel_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_1.Controls.Add(Me.Label16)
        Panel_1.Controls.Add(Me.TextBox_Flow_Delay)
        Panel_1.Controls.Add(Me.Label_Curr_Delta_H)
        Panel_1.Controls.Add(Me.Label_Curr_Delta_P)
        Panel_1.Controls.Add(Me.Label_Curr_Hi_Vac)
        Panel_1.Controls.Add(Me.Label_Curr_Flow_Tol)
        Panel_1.Controls.Add(Me.Label5)
        Panel_1.Controls.Add(Me.TextBox_Delta_P_Lo)
        Panel_1.Controls.Add(Me.TextBox_Delta_H_Lo)
        Panel_1.Controls.Add(Me.Label4)
        Panel_1.Controls.Add(Me.Label_Delay)
        Panel_1.Controls.Add(Me.Label__Delta_H)
        Panel_1.Controls.Add(Me.TextBox_Vac_Hi)
        Panel_1.Controls.Add(Me.Label27)
        Panel_1.Controls.Add(Me.Proportional)
        Panel_1.Controls.Add(Me.Label_Auto_Reset_Sec)
        Panel_1.Controls.Add(Me.Label_Auto_Reset)
        Panel_1.Controls.Add(Me.Label_Delay_Sec)
        Panel_1.Controls.Add(Me.Label__Delta_P)
        Panel_1.Controls.Add(Me.Label18)
        Panel_1.Controls.Add(Me.Label17)
        Panel_1.Controls.Add(Me.Label14)
        Panel_1.Controls.Add(Me.TextBox_Delta_H_Hi)
        Panel_1.Controls.Add(Me.Label_Action)
        Panel_1.Controls.Add(Me.TextBox_Delta_H_Reset)
        Panel_1.Controls.Add(Me.Label_High_Vac)
        Panel_1.Controls.Add(Me.TextBox_Delta_H_Delay)
        Panel_1.Controls.Add(Me.ComboBox_Vac_Action)
        Panel_1.Controls.Add(Me.ComboBox_Delta_H_Action)
        Panel_1.Controls.Add(Me.Label_Hi_Vac)
        Panel_1.Controls.Add(Me.TextBox_Delta_P_Hi)
        Panel_1.Controls.Add(Me.TextBox_Vac_Delay)
        Panel_1.Controls.Add(Me.TextBox_Delta_P_Reset)
        Panel_1.Controls.Add(Me.TextBox_Vac_Reset)
        Panel_1.Controls.Add(Me.TextBox_Delta_P_Delay)
        Panel_1.Controls.Add(Me.Label19)
        Panel_1.Controls.Add(Me.ComboBox_Delta_P_Action)
        Panel_1.Controls.Add(Me.ComboBox_Flow_Action)
        Panel_1.Controls.Add(Me.TextBox_Flow_Tol)
        Panel_1.Controls.Add(Me.TextBox_Flow_Reset)
        Panel_1.Location = New System.Drawing.Point(17, 23)
        Panel_1.Name = "Panel_1"
        Panel_1.Size = New System.Drawing.Size(647, 211)
        Panel_1.TabIndex = 688
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label16.Location = New System.Drawing.Point(73, 154)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(65, 17)
        Label16.TabIndex = 669
        Label16.Text = "Delta_P"
        '
        'TextBox_Flow_Delay
        '
        TextBox_Flow_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Flow_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Flow_Delay.Location = New System.Drawing.Point(405, 57)
        TextBox_Flow_Delay.Name = "TextBox_Flow_Delay"
        TextBox_Flow_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Flow_Delay.TabIndex = 666
        TextBox_Flow_Delay.Text = "10"
        TextBox_Flow_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Curr_Delta_H
        '
        Label_Curr_Delta_H.BackColor = System.Drawing.Color.Transparent
        Label_Curr_Delta_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_Delta_H.ForeColor = System.Drawing.Color.Blue
        Label_Curr_Delta_H.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_Delta_H.Location = New System.Drawing.Point(218, 179)
        Label_Curr_Delta_H.Name = "Label_Curr_Delta_H"
        Label_Curr_Delta_H.Size = New System.Drawing.Size(50, 23)
        Label_Curr_Delta_H.TabIndex = 692
        Label_Curr_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_Delta_P
        '
        Label_Curr_Delta_P.BackColor = System.Drawing.Color.Transparent
        Label_Curr_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_Delta_P.ForeColor = System.Drawing.Color.Blue
        Label_Curr_Delta_P.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_Delta_P.Location = New System.Drawing.Point(218, 152)
        Label_Curr_Delta_P.Name = "Label_Curr_Delta_P"
        Label_Curr_Delta_P.Size = New System.Drawing.Size(50, 23)
        Label_Curr_Delta_P.TabIndex = 691
        Label_Curr_Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_Hi_Vac
        '
        Label_Curr_Hi_Vac.BackColor = System.Drawing.Color.Transparent
        Label_Curr_Hi_Vac.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_Hi_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_Hi_Vac.ForeColor = System.Drawing.Color.Blue
        Label_Curr_Hi_Vac.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_Hi_Vac.Location = New System.Drawing.Point(218, 86)
        Label_Curr_Hi_Vac.Name = "Label_Curr_Hi_Vac"
        Label_Curr_Hi_Vac.Size = New System.Drawing.Size(50, 23)
        Label_Curr_Hi_Vac.TabIndex = 690
        Label_Curr_Hi_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_Flow_Tol
        '
        Label_Curr_Flow_Tol.BackColor = System.Drawing.Color.Transparent
        Label_Curr_Flow_Tol.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_Flow_Tol.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_Flow_Tol.ForeColor = System.Drawing.Color.Blue
        Label_Curr_Flow_Tol.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_Flow_Tol.Location = New System.Drawing.Point(218, 56)
        Label_Curr_Flow_Tol.Name = "Label_Curr_Flow_Tol"
        Label_Curr_Flow_Tol.Size = New System.Drawing.Size(50, 23)
        Label_Curr_Flow_Tol.TabIndex = 689
        Label_Curr_Flow_Tol.Text = "N/A"
        Label_Curr_Flow_Tol.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.Transparent
        Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Blue
        Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label5.Location = New System.Drawing.Point(206, 13)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(64, 41)
        Label5.TabIndex = 688
        Label5.Text = "Current Value"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Delta_P_Lo
        '
        TextBox_Delta_P_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_P_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Delta_P_Lo.Location = New System.Drawing.Point(284, 152)
        TextBox_Delta_P_Lo.Name = "TextBox_Delta_P_Lo"
        TextBox_Delta_P_Lo.Size = New System.Drawing.Size(42, 23)
        TextBox_Delta_P_Lo.TabIndex = 673
        TextBox_Delta_P_Lo.Text = "10"
        TextBox_Delta_P_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Delta_H_Lo
        '
        TextBox_Delta_H_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_H_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Delta_H_Lo.Location = New System.Drawing.Point(284, 179)
        TextBox_Delta_H_Lo.Name = "TextBox_Delta_H_Lo"
        TextBox_Delta_H_Lo.Size = New System.Drawing.Size(42, 23)
        TextBox_Delta_H_Lo.TabIndex = 679
        TextBox_Delta_H_Lo.Text = "10"
        TextBox_Delta_H_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label4.Location = New System.Drawing.Point(71, 182)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(66, 17)
        Label4.TabIndex = 686
        Label4.Text = "Delta_H"
        '
        'Label_Delay
        '
        Label_Delay.BackColor = System.Drawing.Color.Transparent
        Label_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Delay.ForeColor = System.Drawing.Color.DarkGreen
        Label_Delay.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Delay.Location = New System.Drawing.Point(391, 16)
        Label_Delay.Name = "Label_Delay"
        Label_Delay.Size = New System.Drawing.Size(60, 23)
        Label_Delay.TabIndex = 606
        Label_Delay.Text = "Delay"
        Label_Delay.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label__Delta_H
        '
        Label__Delta_H.BackColor = System.Drawing.Color.Transparent
        Label__Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label__Delta_H.ForeColor = System.Drawing.Color.Black
        Label__Delta_H.Location = New System.Drawing.Point(135, 178)
        Label__Delta_H.Name = "Label__Delta_H"
        Label__Delta_H.Size = New System.Drawing.Size(75, 23)
        Label__Delta_H.TabIndex = 687
        Label__Delta_H.Text = "(mm-H2O)"
        Label__Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Vac_Hi
        '
        TextBox_Vac_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Vac_Hi.Location = New System.Drawing.Point(284, 86)
        TextBox_Vac_Hi.Name = "TextBox_Vac_Hi"
        TextBox_Vac_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_Vac_Hi.TabIndex = 654
        TextBox_Vac_Hi.Text = "18"
        TextBox_Vac_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Label27.BackColor = System.Drawing.Color.Transparent
        Label27.Enabled = False
        Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label27.ForeColor = System.Drawing.Color.MidnightBlue
        Label27.Location = New System.Drawing.Point(0, 36)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(202, 20)
        Label27.TabIndex = 685
        Label27.Text = "Isokinetic/Proportional"
        Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Proportional
        '
        Proportional.BackColor = System.Drawing.Color.Transparent
        Proportional.Enabled = False
        Proportional.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Proportional.ForeColor = System.Drawing.Color.MidnightBlue
        Proportional.Location = New System.Drawing.Point(4, 57)
        Proportional.Name = "Proportional"
        Proportional.Size = New System.Drawing.Size(198, 20)
        Proportional.TabIndex = 663
        Proportional.Text = "Flow Tolerance"
        Proportional.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Auto_Reset_Sec
        '
        Label_Auto_Reset_Sec.BackColor = System.Drawing.Color.Transparent
        Label_Auto_Reset_Sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Auto_Reset_Sec.ForeColor = System.Drawing.Color.DarkViolet
        Label_Auto_Reset_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Auto_Reset_Sec.Location = New System.Drawing.Point(450, 33)
        Label_Auto_Reset_Sec.Name = "Label_Auto_Reset_Sec"
        Label_Auto_Reset_Sec.Size = New System.Drawing.Size(60, 23)
        Label_Auto_Reset_Sec.TabIndex = 612
        Label_Auto_Reset_Sec.Text = "(Sec.)"
        Label_Auto_Reset_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Auto_Reset
        '
        Label_Auto_Reset.BackColor = System.Drawing.Color.Transparent
        Label_Auto_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Auto_Reset.ForeColor = System.Drawing.Color.DarkViolet
        Label_Auto_Reset.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Auto_Reset.Location = New System.Drawing.Point(454, -2)
        Label_Auto_Reset.Name = "Label_Auto_Reset"
        Label_Auto_Reset.Size = New System.Drawing.Size(59, 41)
        Label_Auto_Reset.TabIndex = 607
        Label_Auto_Reset.Text = "Auto Reset"
        Label_Auto_Reset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Delay_Sec
        '
        Label_Delay_Sec.BackColor = System.Drawing.Color.Transparent
        Label_Delay_Sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Delay_Sec.ForeColor = System.Drawing.Color.DarkGreen
        Label_Delay_Sec.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Delay_Sec.Location = New System.Drawing.Point(391, 33)
        Label_Delay_Sec.Name = "Label_Delay_Sec"
        Label_Delay_Sec.Size = New System.Drawing.Size(60, 23)
        Label_Delay_Sec.TabIndex = 611
        Label_Delay_Sec.Text = "(Sec.)"
        Label_Delay_Sec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label__Delta_P
        '
        Label__Delta_P.BackColor = System.Drawing.Color.Transparent
        Label__Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label__Delta_P.ForeColor = System.Drawing.Color.Black
        Label__Delta_P.Location = New System.Drawing.Point(138, 150)
        Label__Delta_P.Name = "Label__Delta_P"
        Label__Delta_P.Size = New System.Drawing.Size(75, 23)
        Label__Delta_P.TabIndex = 683
        Label__Delta_P.Text = "(Pa-H2O)"
        Label__Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Label18.BackColor = System.Drawing.Color.Transparent
        Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label18.Location = New System.Drawing.Point(352, 125)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(48, 23)
        Label18.TabIndex = 648
        Label18.Text = "High"
        Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Label17.BackColor = System.Drawing.Color.Transparent
        Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label17.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label17.Location = New System.Drawing.Point(294, 125)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(33, 23)
        Label17.TabIndex = 649
        Label17.Text = "Low"
        Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Label14.BackColor = System.Drawing.Color.Transparent
        Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label14.Location = New System.Drawing.Point(312, 108)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(65, 23)
        Label14.TabIndex = 650
        Label14.Text = "Range"
        Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Delta_H_Hi
        '
        TextBox_Delta_H_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_H_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Delta_H_Hi.Location = New System.Drawing.Point(344, 179)
        TextBox_Delta_H_Hi.Name = "TextBox_Delta_H_Hi"
        TextBox_Delta_H_Hi.Size = New System.Drawing.Size(42, 23)
        TextBox_Delta_H_Hi.TabIndex = 680
        TextBox_Delta_H_Hi.Text = "100.0"
        TextBox_Delta_H_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Action
        '
        Label_Action.BackColor = System.Drawing.Color.Transparent
        Label_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Action.ForeColor = System.Drawing.Color.Maroon
        Label_Action.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Action.Location = New System.Drawing.Point(532, 28)
        Label_Action.Name = "Label_Action"
        Label_Action.Size = New System.Drawing.Size(60, 26)
        Label_Action.TabIndex = 651
        Label_Action.Text = "Action"
        Label_Action.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Delta_H_Reset
        '
        TextBox_Delta_H_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_H_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Delta_H_Reset.Location = New System.Drawing.Point(466, 180)
        TextBox_Delta_H_Reset.Name = "TextBox_Delta_H_Reset"
        TextBox_Delta_H_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Delta_H_Reset.TabIndex = 678
        TextBox_Delta_H_Reset.Text = "10"
        TextBox_Delta_H_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_High_Vac
        '
        Label_High_Vac.BackColor = System.Drawing.Color.Transparent
        Label_High_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_High_Vac.ForeColor = System.Drawing.Color.MidnightBlue
        Label_High_Vac.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_High_Vac.Location = New System.Drawing.Point(13, 88)
        Label_High_Vac.Name = "Label_High_Vac"
        Label_High_Vac.Size = New System.Drawing.Size(189, 20)
        Label_High_Vac.TabIndex = 656
        Label_High_Vac.Text = "High Vacuum Level"
        Label_High_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Delta_H_Delay
        '
        TextBox_Delta_H_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_H_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Delta_H_Delay.Location = New System.Drawing.Point(406, 180)
        TextBox_Delta_H_Delay.Name = "TextBox_Delta_H_Delay"
        TextBox_Delta_H_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Delta_H_Delay.TabIndex = 677
        TextBox_Delta_H_Delay.Text = "10"
        TextBox_Delta_H_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox_Vac_Action
        '
        ComboBox_Vac_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Vac_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Vac_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Vac_Action.Location = New System.Drawing.Point(525, 86)
        ComboBox_Vac_Action.Name = "ComboBox_Vac_Action"
        ComboBox_Vac_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Vac_Action.TabIndex = 655
        ComboBox_Vac_Action.Text = "DISABLE"
        '
        'ComboBox_Delta_H_Action
        '
        ComboBox_Delta_H_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Delta_H_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Delta_H_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Delta_H_Action.Location = New System.Drawing.Point(525, 179)
        ComboBox_Delta_H_Action.Name = "ComboBox_Delta_H_Action"
        ComboBox_Delta_H_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Delta_H_Action.TabIndex = 676
        ComboBox_Delta_H_Action.Text = "DISABLE"
        '
        'Label_Hi_Vac
        '
        Label_Hi_Vac.BackColor = System.Drawing.Color.Transparent
        Label_Hi_Vac.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Hi_Vac.ForeColor = System.Drawing.Color.MidnightBlue
        Label_Hi_Vac.Location = New System.Drawing.Point(325, 87)
        Label_Hi_Vac.Name = "Label_Hi_Vac"
        Label_Hi_Vac.Size = New System.Drawing.Size(75, 18)
        Label_Hi_Vac.TabIndex = 657
        Label_Hi_Vac.Text = "(KPa-Hg)"
        Label_Hi_Vac.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Delta_P_Hi
        '
        TextBox_Delta_P_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_P_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Delta_P_Hi.Location = New System.Drawing.Point(344, 152)
        TextBox_Delta_P_Hi.Name = "TextBox_Delta_P_Hi"
        TextBox_Delta_P_Hi.Size = New System.Drawing.Size(42, 23)
        TextBox_Delta_P_Hi.TabIndex = 674
        TextBox_Delta_P_Hi.Text = "10"
        TextBox_Delta_P_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Vac_Delay
        '
        TextBox_Vac_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Vac_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Vac_Delay.Location = New System.Drawing.Point(406, 86)
        TextBox_Vac_Delay.Name = "TextBox_Vac_Delay"
        TextBox_Vac_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Vac_Delay.TabIndex = 658
        TextBox_Vac_Delay.Text = "10"
        TextBox_Vac_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Delta_P_Reset
        '
        TextBox_Delta_P_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_P_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Delta_P_Reset.Location = New System.Drawing.Point(466, 153)
        TextBox_Delta_P_Reset.Name = "TextBox_Delta_P_Reset"
        TextBox_Delta_P_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Delta_P_Reset.TabIndex = 672
        TextBox_Delta_P_Reset.Text = "10"
        TextBox_Delta_P_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Vac_Reset
        '
        TextBox_Vac_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Vac_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Vac_Reset.Location = New System.Drawing.Point(466, 86)
        TextBox_Vac_Reset.Name = "TextBox_Vac_Reset"
        TextBox_Vac_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Vac_Reset.TabIndex = 659
        TextBox_Vac_Reset.Text = "10"
        TextBox_Vac_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Delta_P_Delay
        '
        TextBox_Delta_P_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Delta_P_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Delta_P_Delay.Location = New System.Drawing.Point(406, 153)
        TextBox_Delta_P_Delay.Name = "TextBox_Delta_P_Delay"
        TextBox_Delta_P_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Delta_P_Delay.TabIndex = 671
        TextBox_Delta_P_Delay.Text = "10"
        TextBox_Delta_P_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Label19.BackColor = System.Drawing.Color.Transparent
        Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.Color.MidnightBlue
        Label19.Location = New System.Drawing.Point(325, 56)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(82, 23)
        Label19.TabIndex = 664
        Label19.Text = "(5.0 - 25%)"
        Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ComboBox_Delta_P_Action
        '
        ComboBox_Delta_P_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Delta_P_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Delta_P_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Delta_P_Action.Location = New System.Drawing.Point(525, 152)
        ComboBox_Delta_P_Action.Name = "ComboBox_Delta_P_Action"
        ComboBox_Delta_P_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Delta_P_Action.TabIndex = 670
        ComboBox_Delta_P_Action.Text = "DISABLE"
        '
        'ComboBox_Flow_Action
        '
        ComboBox_Flow_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Flow_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Flow_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Flow_Action.Location = New System.Drawing.Point(525, 57)
        ComboBox_Flow_Action.Name = "ComboBox_Flow_Action"
        ComboBox_Flow_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Flow_Action.TabIndex = 662
        ComboBox_Flow_Action.Text = "DISABLE"
        '
        'TextBox_Flow_Tol
        '
        TextBox_Flow_Tol.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Flow_Tol.Location = New System.Drawing.Point(283, 57)
        TextBox_Flow_Tol.Name = "TextBox_Flow_Tol"
        TextBox_Flow_Tol.Size = New System.Drawing.Size(40, 23)
        TextBox_Flow_Tol.TabIndex = 661
        TextBox_Flow_Tol.Text = "10"
        TextBox_Flow_Tol.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Flow_Reset
        '
        TextBox_Flow_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Flow_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Flow_Reset.Location = New System.Drawing.Point(465, 57)
        TextBox_Flow_Reset.Name = "TextBox_Flow_Reset"
        TextBox_Flow_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Flow_Reset.TabIndex = 667
        TextBox_Flow_Reset.Text = "10"
        TextBox_Flow_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Panel3.Controls.Add(Me.RadioButton_AL_Disabled)
        Panel3.Controls.Add(Me.Label15)
        Panel3.Controls.Add(Me.Label36)
        Panel3.Controls.Add(Me.RadioButton_AL_Enabled)
        Panel3.Controls.Add(Me.Label35)
        Panel3.Location = New System.Drawing.Point(713, 328)
        Panel3.Name = "Panel3"
        Panel3.Size = New System.Drawing.Size(112, 80)
        Panel3.TabIndex = 687
        '
        'RadioButton_AL_Disabled
        '
        RadioButton_AL_Disabled.AutoSize = True
        RadioButton_AL_Disabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton_AL_Disabled.Location = New System.Drawing.Point(12, 50)
        RadioButton_AL_Disabled.Name = "RadioButton_AL_Disabled"
        RadioButton_AL_Disabled.Size = New System.Drawing.Size(87, 24)
        RadioButton_AL_Disabled.TabIndex = 686
        RadioButton_AL_Disabled.Text = "Disable"
        RadioButton_AL_Disabled.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Label15.BackColor = System.Drawing.Color.Transparent
        Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label15.ForeColor = System.Drawing.Color.MidnightBlue
        Label15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label15.Location = New System.Drawing.Point(-25, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(138, 30)
        Label15.TabIndex = 688
        Label15.Text = "Master Alarm"
        Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label36
        '
        Label36.BackColor = System.Drawing.Color.Red
        Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label36.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label36.Location = New System.Drawing.Point(-32, -11)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(51, 23)
        Label36.TabIndex = 819
        Label36.Text = "Alarm"
        Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton_AL_Enabled
        '
        RadioButton_AL_Enabled.AutoSize = True
        RadioButton_AL_Enabled.Checked = True
        RadioButton_AL_Enabled.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        RadioButton_AL_Enabled.Location = New System.Drawing.Point(12, 28)
        RadioButton_AL_Enabled.Name = "RadioButton_AL_Enabled"
        RadioButton_AL_Enabled.Size = New System.Drawing.Size(83, 24)
        RadioButton_AL_Enabled.TabIndex = 685
        RadioButton_AL_Enabled.TabStop = True
        RadioButton_AL_Enabled.Text = "Enable"
        RadioButton_AL_Enabled.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Label35.BackColor = System.Drawing.Color.Red
        Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label35.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label35.Location = New System.Drawing.Point(-32, -11)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(51, 23)
        Label35.TabIndex = 818
        Label35.Text = "Alarm"
        Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_2
        '
        Panel_2.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Panel_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel_2.Controls.Add(Me.TextBox1)
        Panel_2.Controls.Add(Me.Label_Water_Detected)
        Panel_2.Controls.Add(Me.Label_Curr_TC_Console_Internal)
        Panel_2.Controls.Add(Me.Label_Curr_TC_DGM)
        Panel_2.Controls.Add(Me.Label_Curr_TC_Sample_Line)
        Panel_2.Controls.Add(Me.Label_Curr_TC_Impinger)
        Panel_2.Controls.Add(Me.Label_Curr_TC_Filter)
        Panel_2.Controls.Add(Me.Label_Curr_TC_Oven)
        Panel_2.Controls.Add(Me.Label_Curr_TC_Probe)
        Panel_2.Controls.Add(Me.Label_Curr_TC_Stack)
        Panel_2.Controls.Add(Me.ComboBox_Water_Action)
        Panel_2.Controls.Add(Me.TextBox_Returned_Reset)
        Panel_2.Controls.Add(Me.Label_Return_From_AC_Fail)
        Panel_2.Controls.Add(Me.TextBox_Probe_Delay)
        Panel_2.Controls.Add(Me.Label_AL_TC_Stack)
        Panel_2.Controls.Add(Me.Label7)
        Panel_2.Controls.Add(Me.Label8)
        Panel_2.Controls.Add(Me.Label9)
        Panel_2.Controls.Add(Me.Label10)
        Panel_2.Controls.Add(Me.ComboBox_Stack_Action)
        Panel_2.Controls.Add(Me.TextBox_Hotbox_Delay)
        Panel_2.Controls.Add(Me.TextBox_Stack_Delay)
        Panel_2.Controls.Add(Me.TextBox_Stack_Reset)
        Panel_2.Controls.Add(Me.TextBox_Probe_Reset)
        Panel_2.Controls.Add(Me.TextBox_Hotbox_Reset)
        Panel_2.Controls.Add(Me.TextBox_Filter_Delay)
        Panel_2.Controls.Add(Me.TextBox_Filter_Reset)
        Panel_2.Controls.Add(Me.ComboBox_Probe_Action)
        Panel_2.Controls.Add(Me.ComboBox_Hotbox_Action)
        Panel_2.Controls.Add(Me.ComboBox_Filter_Action)
        Panel_2.Controls.Add(Me.ComboBox_Impinger_Action)
        Panel_2.Controls.Add(Me.TextBox_Impinger_Delay)
        Panel_2.Controls.Add(Me.TextBox_Impinger_Reset)
        Panel_2.Controls.Add(Me.TextBox_Hotbox_Lo)
        Panel_2.Controls.Add(Me.TextBox_Stack_Lo)
        Panel_2.Controls.Add(Me.TextBox_Stack_Hi)
        Panel_2.Controls.Add(Me.TextBox_Probe_Lo)
        Panel_2.Controls.Add(Me.TextBox_Probe_Hi)
        Panel_2.Controls.Add(Me.TextBox_Hotbox_Hi)
        Panel_2.Controls.Add(Me.TextBox_Filter_Lo)
        Panel_2.Controls.Add(Me.TextBox_Filter_Hi)
        Panel_2.Controls.Add(Me.TextBox_Impinger_Lo)
        Panel_2.Controls.Add(Me.TextBox_Impinger_Hi)
        Panel_2.Controls.Add(Me.ComboBox_DGM_Action)
        Panel_2.Controls.Add(Me.Label11)
        Panel_2.Controls.Add(Me.Label12)
        Panel_2.Controls.Add(Me.TextBox_Internal_Hi)
        Panel_2.Controls.Add(Me.TextBox_DGM_Delay)
        Panel_2.Controls.Add(Me.TextBox_Internal_Lo)
        Panel_2.Controls.Add(Me.TextBox_SampleLine_Delay)
        Panel_2.Controls.Add(Me.TextBox_DGM_Hi)
        Panel_2.Controls.Add(Me.TextBox_SampleLine_Reset)
        Panel_2.Controls.Add(Me.TextBox_SampleLine_Hi)
        Panel_2.Controls.Add(Me.TextBox_DGM_Reset)
        Panel_2.Controls.Add(Me.TextBox_SampleLine_Lo)
        Panel_2.Controls.Add(Me.TextBox_Internal_Delay)
        Panel_2.Controls.Add(Me.TextBox_DGM_Lo)
        Panel_2.Controls.Add(Me.TextBox_Internal_Reset)
        Panel_2.Controls.Add(Me.Label13)
        Panel_2.Controls.Add(Me.ComboBox_SampleLine_Action)
        Panel_2.Controls.Add(Me.ComboBox_Internal_Action)
        Panel_2.Location = New System.Drawing.Point(17, 249)
        Panel_2.Name = "Panel_2"
        Panel_2.Size = New System.Drawing.Size(647, 260)
        Panel_2.TabIndex = 681
        '
        'TextBox1
        '
        TextBox1.Enabled = False
        TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox1.ForeColor = System.Drawing.Color.DarkGreen
        TextBox1.Location = New System.Drawing.Point(408, 230)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(40, 23)
        TextBox1.TabIndex = 702
        TextBox1.Text = "0"
        TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Water_Detected
        '
        Label_Water_Detected.BackColor = System.Drawing.Color.Transparent
        Label_Water_Detected.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Water_Detected.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Water_Detected.ForeColor = System.Drawing.Color.Blue
        Label_Water_Detected.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Water_Detected.Location = New System.Drawing.Point(218, 231)
        Label_Water_Detected.Name = "Label_Water_Detected"
        Label_Water_Detected.Size = New System.Drawing.Size(50, 23)
        Label_Water_Detected.TabIndex = 701
        Label_Water_Detected.Text = "False"
        Label_Water_Detected.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_Console_Internal
        '
        Label_Curr_TC_Console_Internal.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_Console_Internal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_Console_Internal.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_Console_Internal.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_Console_Internal.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_Console_Internal.Location = New System.Drawing.Point(218, 203)
        Label_Curr_TC_Console_Internal.Name = "Label_Curr_TC_Console_Internal"
        Label_Curr_TC_Console_Internal.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_Console_Internal.TabIndex = 700
        Label_Curr_TC_Console_Internal.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_DGM
        '
        Label_Curr_TC_DGM.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_DGM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_DGM.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_DGM.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_DGM.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_DGM.Location = New System.Drawing.Point(218, 176)
        Label_Curr_TC_DGM.Name = "Label_Curr_TC_DGM"
        Label_Curr_TC_DGM.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_DGM.TabIndex = 699
        Label_Curr_TC_DGM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_Sample_Line
        '
        Label_Curr_TC_Sample_Line.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_Sample_Line.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_Sample_Line.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_Sample_Line.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_Sample_Line.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_Sample_Line.Location = New System.Drawing.Point(218, 146)
        Label_Curr_TC_Sample_Line.Name = "Label_Curr_TC_Sample_Line"
        Label_Curr_TC_Sample_Line.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_Sample_Line.TabIndex = 698
        Label_Curr_TC_Sample_Line.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_Impinger
        '
        Label_Curr_TC_Impinger.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_Impinger.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_Impinger.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_Impinger.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_Impinger.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_Impinger.Location = New System.Drawing.Point(218, 118)
        Label_Curr_TC_Impinger.Name = "Label_Curr_TC_Impinger"
        Label_Curr_TC_Impinger.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_Impinger.TabIndex = 697
        Label_Curr_TC_Impinger.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_Filter
        '
        Label_Curr_TC_Filter.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_Filter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_Filter.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_Filter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_Filter.Location = New System.Drawing.Point(218, 90)
        Label_Curr_TC_Filter.Name = "Label_Curr_TC_Filter"
        Label_Curr_TC_Filter.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_Filter.TabIndex = 696
        Label_Curr_TC_Filter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_Oven
        '
        Label_Curr_TC_Oven.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_Oven.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_Oven.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_Oven.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_Oven.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_Oven.Location = New System.Drawing.Point(218, 64)
        Label_Curr_TC_Oven.Name = "Label_Curr_TC_Oven"
        Label_Curr_TC_Oven.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_Oven.TabIndex = 695
        Label_Curr_TC_Oven.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_Probe
        '
        Label_Curr_TC_Probe.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_Probe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_Probe.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_Probe.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_Probe.Location = New System.Drawing.Point(218, 36)
        Label_Curr_TC_Probe.Name = "Label_Curr_TC_Probe"
        Label_Curr_TC_Probe.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_Probe.TabIndex = 694
        Label_Curr_TC_Probe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Curr_TC_Stack
        '
        Label_Curr_TC_Stack.BackColor = System.Drawing.Color.Transparent
        Label_Curr_TC_Stack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Label_Curr_TC_Stack.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Curr_TC_Stack.ForeColor = System.Drawing.Color.Blue
        Label_Curr_TC_Stack.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Curr_TC_Stack.Location = New System.Drawing.Point(218, 8)
        Label_Curr_TC_Stack.Name = "Label_Curr_TC_Stack"
        Label_Curr_TC_Stack.Size = New System.Drawing.Size(50, 23)
        Label_Curr_TC_Stack.TabIndex = 693
        Label_Curr_TC_Stack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ComboBox_Water_Action
        '
        ComboBox_Water_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Water_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Water_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Water_Action.Location = New System.Drawing.Point(525, 231)
        ComboBox_Water_Action.Name = "ComboBox_Water_Action"
        ComboBox_Water_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Water_Action.TabIndex = 9
        ComboBox_Water_Action.Text = "Pause Test"
        '
        'TextBox_Returned_Reset
        '
        TextBox_Returned_Reset.Enabled = False
        TextBox_Returned_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Returned_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Returned_Reset.Location = New System.Drawing.Point(468, 230)
        TextBox_Returned_Reset.Name = "TextBox_Returned_Reset"
        TextBox_Returned_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Returned_Reset.TabIndex = 585
        TextBox_Returned_Reset.Text = "0"
        TextBox_Returned_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        TextBox_Returned_Reset.Visible = False
        '
        'Label_Return_From_AC_Fail
        '
        Label_Return_From_AC_Fail.BackColor = System.Drawing.Color.Transparent
        Label_Return_From_AC_Fail.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_Return_From_AC_Fail.ForeColor = System.Drawing.Color.MidnightBlue
        Label_Return_From_AC_Fail.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Label_Return_From_AC_Fail.Location = New System.Drawing.Point(68, 232)
        Label_Return_From_AC_Fail.Name = "Label_Return_From_AC_Fail"
        Label_Return_From_AC_Fail.Size = New System.Drawing.Size(136, 23)
        Label_Return_From_AC_Fail.TabIndex = 174
        Label_Return_From_AC_Fail.Text = "Water Detected"
        Label_Return_From_AC_Fail.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Probe_Delay
        '
        TextBox_Probe_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Probe_Delay.ForeColor = System.Drawing.Color.DarkGreen
    End Sub
End Class
