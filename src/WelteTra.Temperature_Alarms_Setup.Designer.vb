Partial Class WelteTra
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()

        '
        'TextBox_Probe_Delay
        '
        TextBox_Probe_Delay.Location = New System.Drawing.Point(408, 36)
        TextBox_Probe_Delay.Name = "TextBox_Probe_Delay"
        TextBox_Probe_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Probe_Delay.TabIndex = 609
        TextBox_Probe_Delay.Text = "10"
        TextBox_Probe_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_AL_TC_Stack
        '
        Label_AL_TC_Stack.AutoSize = True
        Label_AL_TC_Stack.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_AL_TC_Stack.Location = New System.Drawing.Point(157, 14)
        Label_AL_TC_Stack.Name = "Label_AL_TC_Stack"
        Label_AL_TC_Stack.Size = New System.Drawing.Size(48, 17)
        Label_AL_TC_Stack.TabIndex = 0
        Label_AL_TC_Stack.Text = "Stack"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label7.Location = New System.Drawing.Point(154, 39)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(51, 17)
        Label7.TabIndex = 1
        Label7.Text = "Probe"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(158, 66)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(46, 17)
        Label8.TabIndex = 2
        Label8.Text = "Oven"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label9.Location = New System.Drawing.Point(161, 93)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(45, 17)
        Label9.TabIndex = 3
        Label9.Text = "Filter"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label10.Location = New System.Drawing.Point(94, 121)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(113, 17)
        Label10.TabIndex = 4
        Label10.Text = "Impinger (Exit)"
        '
        'ComboBox_Stack_Action
        '
        ComboBox_Stack_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Stack_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Stack_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Stack_Action.Location = New System.Drawing.Point(525, 7)
        ComboBox_Stack_Action.Name = "ComboBox_Stack_Action"
        ComboBox_Stack_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Stack_Action.TabIndex = 597
        ComboBox_Stack_Action.Text = "DISABLE"
        '
        'TextBox_Hotbox_Delay
        '
        TextBox_Hotbox_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Hotbox_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Hotbox_Delay.Location = New System.Drawing.Point(408, 63)
        TextBox_Hotbox_Delay.Name = "TextBox_Hotbox_Delay"
        TextBox_Hotbox_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Hotbox_Delay.TabIndex = 603
        TextBox_Hotbox_Delay.Text = "60"
        TextBox_Hotbox_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Stack_Delay
        '
        TextBox_Stack_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Stack_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Stack_Delay.Location = New System.Drawing.Point(408, 8)
        TextBox_Stack_Delay.Name = "TextBox_Stack_Delay"
        TextBox_Stack_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Stack_Delay.TabIndex = 605
        TextBox_Stack_Delay.Text = "10"
        TextBox_Stack_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Stack_Reset
        '
        TextBox_Stack_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Stack_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Stack_Reset.Location = New System.Drawing.Point(468, 8)
        TextBox_Stack_Reset.Name = "TextBox_Stack_Reset"
        TextBox_Stack_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Stack_Reset.TabIndex = 608
        TextBox_Stack_Reset.Text = "10"
        TextBox_Stack_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Reset
        '
        TextBox_Probe_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Probe_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Probe_Reset.Location = New System.Drawing.Point(468, 36)
        TextBox_Probe_Reset.Name = "TextBox_Probe_Reset"
        TextBox_Probe_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Probe_Reset.TabIndex = 610
        TextBox_Probe_Reset.Text = "10"
        TextBox_Probe_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Hotbox_Reset
        '
        TextBox_Hotbox_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Hotbox_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Hotbox_Reset.Location = New System.Drawing.Point(468, 64)
        TextBox_Hotbox_Reset.Name = "TextBox_Hotbox_Reset"
        TextBox_Hotbox_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Hotbox_Reset.TabIndex = 613
        TextBox_Hotbox_Reset.Text = "10"
        TextBox_Hotbox_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Delay
        '
        TextBox_Filter_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Filter_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Filter_Delay.Location = New System.Drawing.Point(408, 90)
        TextBox_Filter_Delay.Name = "TextBox_Filter_Delay"
        TextBox_Filter_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Filter_Delay.TabIndex = 614
        TextBox_Filter_Delay.Text = "10"
        TextBox_Filter_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Reset
        '
        TextBox_Filter_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Filter_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Filter_Reset.Location = New System.Drawing.Point(468, 90)
        TextBox_Filter_Reset.Name = "TextBox_Filter_Reset"
        TextBox_Filter_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Filter_Reset.TabIndex = 615
        TextBox_Filter_Reset.Text = "10"
        TextBox_Filter_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox_Probe_Action
        '
        ComboBox_Probe_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Probe_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Probe_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Probe_Action.Location = New System.Drawing.Point(525, 35)
        ComboBox_Probe_Action.Name = "ComboBox_Probe_Action"
        ComboBox_Probe_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Probe_Action.TabIndex = 616
        ComboBox_Probe_Action.Text = "DISABLE"
        '
        'ComboBox_Hotbox_Action
        '
        ComboBox_Hotbox_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Hotbox_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Hotbox_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Hotbox_Action.Location = New System.Drawing.Point(525, 62)
        ComboBox_Hotbox_Action.Name = "ComboBox_Hotbox_Action"
        ComboBox_Hotbox_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Hotbox_Action.TabIndex = 617
        ComboBox_Hotbox_Action.Text = "DISABLE"
        '
        'ComboBox_Filter_Action
        '
        ComboBox_Filter_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Filter_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Filter_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Filter_Action.Location = New System.Drawing.Point(525, 90)
        ComboBox_Filter_Action.Name = "ComboBox_Filter_Action"
        ComboBox_Filter_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Filter_Action.TabIndex = 618
        ComboBox_Filter_Action.Text = "DISABLE"
        '
        'ComboBox_Impinger_Action
        '
        ComboBox_Impinger_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Impinger_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Impinger_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Impinger_Action.Location = New System.Drawing.Point(525, 117)
        ComboBox_Impinger_Action.Name = "ComboBox_Impinger_Action"
        ComboBox_Impinger_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Impinger_Action.TabIndex = 619
        ComboBox_Impinger_Action.Text = "DISABLE"
        '
        'TextBox_Impinger_Delay
        '
        TextBox_Impinger_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Impinger_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Impinger_Delay.Location = New System.Drawing.Point(408, 118)
        TextBox_Impinger_Delay.Name = "TextBox_Impinger_Delay"
        TextBox_Impinger_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Impinger_Delay.TabIndex = 621
        TextBox_Impinger_Delay.Text = "10"
        TextBox_Impinger_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Impinger_Reset
        '
        TextBox_Impinger_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Impinger_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Impinger_Reset.Location = New System.Drawing.Point(468, 118)
        TextBox_Impinger_Reset.Name = "TextBox_Impinger_Reset"
        TextBox_Impinger_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Impinger_Reset.TabIndex = 622
        TextBox_Impinger_Reset.Text = "10"
        TextBox_Impinger_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Hotbox_Lo
        '
        TextBox_Hotbox_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Hotbox_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Hotbox_Lo.Location = New System.Drawing.Point(287, 63)
        TextBox_Hotbox_Lo.Name = "TextBox_Hotbox_Lo"
        TextBox_Hotbox_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_Hotbox_Lo.TabIndex = 632
        TextBox_Hotbox_Lo.Text = "60"
        TextBox_Hotbox_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Stack_Lo
        '
        TextBox_Stack_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Stack_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Stack_Lo.Location = New System.Drawing.Point(287, 8)
        TextBox_Stack_Lo.Name = "TextBox_Stack_Lo"
        TextBox_Stack_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_Stack_Lo.TabIndex = 633
        TextBox_Stack_Lo.Text = "10"
        TextBox_Stack_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Stack_Hi
        '
        TextBox_Stack_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Stack_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Stack_Hi.Location = New System.Drawing.Point(347, 8)
        TextBox_Stack_Hi.Name = "TextBox_Stack_Hi"
        TextBox_Stack_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_Stack_Hi.TabIndex = 634
        TextBox_Stack_Hi.Text = "10"
        TextBox_Stack_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Lo
        '
        TextBox_Probe_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Probe_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Probe_Lo.Location = New System.Drawing.Point(287, 36)
        TextBox_Probe_Lo.Name = "TextBox_Probe_Lo"
        TextBox_Probe_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_Probe_Lo.TabIndex = 635
        TextBox_Probe_Lo.Text = "10"
        TextBox_Probe_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Probe_Hi
        '
        TextBox_Probe_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Probe_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Probe_Hi.Location = New System.Drawing.Point(347, 36)
        TextBox_Probe_Hi.Name = "TextBox_Probe_Hi"
        TextBox_Probe_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_Probe_Hi.TabIndex = 636
        TextBox_Probe_Hi.Text = "10"
        TextBox_Probe_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Hotbox_Hi
        '
        TextBox_Hotbox_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Hotbox_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Hotbox_Hi.Location = New System.Drawing.Point(347, 64)
        TextBox_Hotbox_Hi.Name = "TextBox_Hotbox_Hi"
        TextBox_Hotbox_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_Hotbox_Hi.TabIndex = 637
        TextBox_Hotbox_Hi.Text = "10"
        TextBox_Hotbox_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Lo
        '
        TextBox_Filter_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Filter_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Filter_Lo.Location = New System.Drawing.Point(287, 90)
        TextBox_Filter_Lo.Name = "TextBox_Filter_Lo"
        TextBox_Filter_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_Filter_Lo.TabIndex = 638
        TextBox_Filter_Lo.Text = "10"
        TextBox_Filter_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Filter_Hi
        '
        TextBox_Filter_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Filter_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Filter_Hi.Location = New System.Drawing.Point(347, 90)
        TextBox_Filter_Hi.Name = "TextBox_Filter_Hi"
        TextBox_Filter_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_Filter_Hi.TabIndex = 639
        TextBox_Filter_Hi.Text = "10"
        TextBox_Filter_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Impinger_Lo
        '
        TextBox_Impinger_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Impinger_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Impinger_Lo.Location = New System.Drawing.Point(287, 118)
        TextBox_Impinger_Lo.Name = "TextBox_Impinger_Lo"
        TextBox_Impinger_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_Impinger_Lo.TabIndex = 641
        TextBox_Impinger_Lo.Text = "10"
        TextBox_Impinger_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Impinger_Hi
        '
        TextBox_Impinger_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Impinger_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Impinger_Hi.Location = New System.Drawing.Point(347, 118)
        TextBox_Impinger_Hi.Name = "TextBox_Impinger_Hi"
        TextBox_Impinger_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_Impinger_Hi.TabIndex = 642
        TextBox_Impinger_Hi.Text = "68"
        TextBox_Impinger_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox_DGM_Action
        '
        ComboBox_DGM_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_DGM_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_DGM_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_DGM_Action.Location = New System.Drawing.Point(525, 173)
        ComboBox_DGM_Action.Name = "ComboBox_DGM_Action"
        ComboBox_DGM_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_DGM_Action.TabIndex = 629
        ComboBox_DGM_Action.Text = "DISABLE"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label11.Location = New System.Drawing.Point(62, 150)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(145, 17)
        Label11.TabIndex = 5
        Label11.Text = "Sample Line (AUX)"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label12.Location = New System.Drawing.Point(92, 176)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(113, 17)
        Label12.TabIndex = 6
        Label12.Text = "Dry Gas Meter"
        '
        'TextBox_Internal_Hi
        '
        TextBox_Internal_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Internal_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Internal_Hi.Location = New System.Drawing.Point(347, 203)
        TextBox_Internal_Hi.Name = "TextBox_Internal_Hi"
        TextBox_Internal_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_Internal_Hi.TabIndex = 647
        TextBox_Internal_Hi.Text = "130"
        TextBox_Internal_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Delay
        '
        TextBox_DGM_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DGM_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_DGM_Delay.Location = New System.Drawing.Point(408, 174)
        TextBox_DGM_Delay.Name = "TextBox_DGM_Delay"
        TextBox_DGM_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_DGM_Delay.TabIndex = 620
        TextBox_DGM_Delay.Text = "60"
        TextBox_DGM_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Internal_Lo
        '
        TextBox_Internal_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Internal_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_Internal_Lo.Location = New System.Drawing.Point(287, 203)
        TextBox_Internal_Lo.Name = "TextBox_Internal_Lo"
        TextBox_Internal_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_Internal_Lo.TabIndex = 646
        TextBox_Internal_Lo.Text = "75"
        TextBox_Internal_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_SampleLine_Delay
        '
        TextBox_SampleLine_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_SampleLine_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_SampleLine_Delay.Location = New System.Drawing.Point(408, 146)
        TextBox_SampleLine_Delay.Name = "TextBox_SampleLine_Delay"
        TextBox_SampleLine_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_SampleLine_Delay.TabIndex = 623
        TextBox_SampleLine_Delay.Text = "10"
        TextBox_SampleLine_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Hi
        '
        TextBox_DGM_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DGM_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_DGM_Hi.Location = New System.Drawing.Point(347, 176)
        TextBox_DGM_Hi.Name = "TextBox_DGM_Hi"
        TextBox_DGM_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_DGM_Hi.TabIndex = 645
        TextBox_DGM_Hi.Text = "10"
        TextBox_DGM_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_SampleLine_Reset
        '
        TextBox_SampleLine_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_SampleLine_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_SampleLine_Reset.Location = New System.Drawing.Point(468, 146)
        TextBox_SampleLine_Reset.Name = "TextBox_SampleLine_Reset"
        TextBox_SampleLine_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_SampleLine_Reset.TabIndex = 624
        TextBox_SampleLine_Reset.Text = "10"
        TextBox_SampleLine_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_SampleLine_Hi
        '
        TextBox_SampleLine_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_SampleLine_Hi.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_SampleLine_Hi.Location = New System.Drawing.Point(347, 146)
        TextBox_SampleLine_Hi.Name = "TextBox_SampleLine_Hi"
        TextBox_SampleLine_Hi.Size = New System.Drawing.Size(40, 23)
        TextBox_SampleLine_Hi.TabIndex = 644
        TextBox_SampleLine_Hi.Text = "10"
        TextBox_SampleLine_Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Reset
        '
        TextBox_DGM_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DGM_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_DGM_Reset.Location = New System.Drawing.Point(468, 176)
        TextBox_DGM_Reset.Name = "TextBox_DGM_Reset"
        TextBox_DGM_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_DGM_Reset.TabIndex = 625
        TextBox_DGM_Reset.Text = "10"
        TextBox_DGM_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_SampleLine_Lo
        '
        TextBox_SampleLine_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_SampleLine_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_SampleLine_Lo.Location = New System.Drawing.Point(287, 146)
        TextBox_SampleLine_Lo.Name = "TextBox_SampleLine_Lo"
        TextBox_SampleLine_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_SampleLine_Lo.TabIndex = 643
        TextBox_SampleLine_Lo.Text = "10"
        TextBox_SampleLine_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Internal_Delay
        '
        TextBox_Internal_Delay.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Internal_Delay.ForeColor = System.Drawing.Color.DarkGreen
        TextBox_Internal_Delay.Location = New System.Drawing.Point(408, 203)
        TextBox_Internal_Delay.Name = "TextBox_Internal_Delay"
        TextBox_Internal_Delay.Size = New System.Drawing.Size(40, 23)
        TextBox_Internal_Delay.TabIndex = 626
        TextBox_Internal_Delay.Text = "10"
        TextBox_Internal_Delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_DGM_Lo
        '
        TextBox_DGM_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_DGM_Lo.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        TextBox_DGM_Lo.Location = New System.Drawing.Point(287, 174)
        TextBox_DGM_Lo.Name = "TextBox_DGM_Lo"
        TextBox_DGM_Lo.Size = New System.Drawing.Size(40, 23)
        TextBox_DGM_Lo.TabIndex = 640
        TextBox_DGM_Lo.Text = "60"
        TextBox_DGM_Lo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Internal_Reset
        '
        TextBox_Internal_Reset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_Internal_Reset.ForeColor = System.Drawing.Color.DarkViolet
        TextBox_Internal_Reset.Location = New System.Drawing.Point(468, 203)
        TextBox_Internal_Reset.Name = "TextBox_Internal_Reset"
        TextBox_Internal_Reset.Size = New System.Drawing.Size(40, 23)
        TextBox_Internal_Reset.TabIndex = 627
        TextBox_Internal_Reset.Text = "10"
        TextBox_Internal_Reset.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Enabled = False
        Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label13.Location = New System.Drawing.Point(96, 206)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(110, 17)
        Label13.TabIndex = 631
        Label13.Text = "Console Internal"
        '
        'ComboBox_SampleLine_Action
        '
        ComboBox_SampleLine_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_SampleLine_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_SampleLine_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_SampleLine_Action.Location = New System.Drawing.Point(525, 145)
        ComboBox_SampleLine_Action.Name = "ComboBox_SampleLine_Action"
        ComboBox_SampleLine_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_SampleLine_Action.TabIndex = 628
        ComboBox_SampleLine_Action.Text = "DISABLE"
        '
        'ComboBox_Internal_Action
        '
        ComboBox_Internal_Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ComboBox_Internal_Action.ForeColor = System.Drawing.Color.Maroon
        ComboBox_Internal_Action.Items.AddRange(New Object() {"Alert", "Pause Test", "DISABLE"})
        ComboBox_Internal_Action.Location = New System.Drawing.Point(525, 203)
        ComboBox_Internal_Action.Name = "ComboBox_Internal_Action"
        ComboBox_Internal_Action.Size = New System.Drawing.Size(109, 24)
        ComboBox_Internal_Action.TabIndex = 630
        ComboBox_Internal_Action.Text = "DISABLE"
        '
        'AlarmInfo
        '
        AlarmInfo.BackColor = System.Drawing.Color.Transparent
        AlarmInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        AlarmInfo.ForeColor = System.Drawing.Color.Black
        AlarmInfo.Location = New System.Drawing.Point(280, -8)
        AlarmInfo.Name = "AlarmInfo"
        AlarmInfo.Size = New System.Drawing.Size(146, 40)
        AlarmInfo.TabIndex = 652
        AlarmInfo.Text = "Alarm Actions"
        AlarmInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'WelteTra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(959, 566)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.MaximumSize = New System.Drawing.Size(975, 605)
        Me.MinimumSize = New System.Drawing.Size(975, 605)
        Me.Name = "WelteTra"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WelteTra"
        Me.Tab_Monitor.ResumeLayout(False)
        Me.Panel_Sampling_Train.ResumeLayout(False)
        Me.Panel_Sampling_Train.PerformLayout()
        Me.Panel_Zero.ResumeLayout(False)
        Me.Panel_Zero.PerformLayout()
        CType(Me.PictureBox_X, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Del_H.ResumeLayout(False)
        Me.Panel_Del_H.PerformLayout()
        Me.Panel_Change_Temp.ResumeLayout(False)
        Me.Panel_Change_Temp.PerformLayout()
        Me.Panel_ISO.ResumeLayout(False)
        Me.Panel_ISO.PerformLayout()
        CType(Me.PictureBox_Fan1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Debug_Enabled2.ResumeLayout(False)
        Me.Panel_Debug_Enabled2.PerformLayout()
        Me.Panel_Main_buttons.ResumeLayout(False)
        CType(Me.TrackBar_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_bypass_buttons.ResumeLayout(False)
        Me.Panel_Pump_Cntl.ResumeLayout(False)
        Me.Panel_Pump_Cntl.PerformLayout()
        CType(Me.TrackBar_Bypass, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel_Buttons_Main.ResumeLayout(False)
        Me.Panel_Buttons_Main.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel_Traverse.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.Tab_Main.ResumeLayout(False)
        Me.Tab_Main.PerformLayout()
        Me.Panel_Job_Progress.ResumeLayout(False)
        Me.Panel_Job_Progress.PerformLayout()
        Me.Panel_Rt_Buttons.ResumeLayout(False)
        Me.Alerts.ResumeLayout(False)
        Me.Alerts.PerformLayout()
        Me.Panel_1.ResumeLayout(False)
        Me.Panel_1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel_2.ResumeLayout(False)
        Me.Panel_2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub


End Class
