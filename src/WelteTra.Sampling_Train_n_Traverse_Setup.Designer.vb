Imports System.Math
Imports System.String
Imports System.IO.Ports

Partial Public Class WelteTra
    Inherits System.Windows.Forms.Form

#Region "Generated Main Form Design Code"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelteTra))

        'TrackBar_Main
        '
        Me.TrackBar_Main.Maximum = 1000
        Me.TrackBar_Main.Name = "TrackBar_Main"
        Me.TrackBar_Main.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Main.Size = New System.Drawing.Size(45, 146)
        Me.TrackBar_Main.TabIndex = 615
        Me.TrackBar_Main.TickFrequency = 100
        Me.TrackBar_Main.Value = 300
        '
        'Label_Close
        '
        Me.Label_Close.BackColor = System.Drawing.Color.Transparent
        Me.Label_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Close.Location = New System.Drawing.Point(365, 470)
        Me.Label_Close.Name = "Label_Close"
        Me.Label_Close.Size = New System.Drawing.Size(56, 22)
        Me.Label_Close.TabIndex = 805
        Me.Label_Close.Text = "[close]"
        Me.Label_Close.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Open
        '
        Me.Label_Open.BackColor = System.Drawing.Color.Transparent
        Me.Label_Open.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Open.Location = New System.Drawing.Point(365, 343)
        Me.Label_Open.Name = "Label_Open"
        Me.Label_Open.Size = New System.Drawing.Size(56, 22)
        Me.Label_Open.TabIndex = 804
        Me.Label_Open.Text = "[open]"
        Me.Label_Open.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Baro_
        '
        Me.Label_Baro_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Baro_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro_.Location = New System.Drawing.Point(7, 238)
        Me.Label_Baro_.Name = "Label_Baro_"
        Me.Label_Baro_.Size = New System.Drawing.Size(81, 22)
        Me.Label_Baro_.TabIndex = 803
        Me.Label_Baro_.Text = "Baro."
        Me.Label_Baro_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Water_Detector
        '
        Me.Label_Water_Detector.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Water_Detector.ForeColor = System.Drawing.Color.DarkOrchid
        Me.Label_Water_Detector.Location = New System.Drawing.Point(631, 330)
        Me.Label_Water_Detector.Name = "Label_Water_Detector"
        Me.Label_Water_Detector.Size = New System.Drawing.Size(73, 35)
        Me.Label_Water_Detector.TabIndex = 711
        Me.Label_Water_Detector.Text = "Water Detector"
        '
        'Label_Flow_Rate_Min
        '
        Me.Label_Flow_Rate_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Min.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Min.Location = New System.Drawing.Point(197, 426)
        Me.Label_Flow_Rate_Min.Name = "Label_Flow_Rate_Min"
        Me.Label_Flow_Rate_Min.Size = New System.Drawing.Size(76, 20)
        Me.Label_Flow_Rate_Min.TabIndex = 710
        Me.Label_Flow_Rate_Min.Text = "--"
        Me.Label_Flow_Rate_Min.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Flow_Rate_Unit
        '
        Me.Label_Flow_Rate_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Flow_Rate_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Flow_Rate_Unit.Location = New System.Drawing.Point(197, 441)
        Me.Label_Flow_Rate_Unit.Name = "Label_Flow_Rate_Unit"
        Me.Label_Flow_Rate_Unit.Size = New System.Drawing.Size(76, 20)
        Me.Label_Flow_Rate_Unit.TabIndex = 709
        Me.Label_Flow_Rate_Unit.Text = "(SLPM)"
        Me.Label_Flow_Rate_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Stack_Velocity
        '
        Me.Label_Stack_Velocity.BackColor = System.Drawing.Color.White
        Me.Label_Stack_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Stack_Velocity.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Stack_Velocity.Location = New System.Drawing.Point(0, 202)
        Me.Label_Stack_Velocity.Name = "Label_Stack_Velocity"
        Me.Label_Stack_Velocity.Size = New System.Drawing.Size(95, 18)
        Me.Label_Stack_Velocity.TabIndex = 704
        Me.Label_Stack_Velocity.Text = "--"
        Me.Label_Stack_Velocity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Stack_Velocity_Unit
        '
        Me.Label_Stack_Velocity_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_Velocity_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label_Stack_Velocity_Unit.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Stack_Velocity_Unit.Location = New System.Drawing.Point(11, 218)
        Me.Label_Stack_Velocity_Unit.Name = "Label_Stack_Velocity_Unit"
        Me.Label_Stack_Velocity_Unit.Size = New System.Drawing.Size(72, 18)
        Me.Label_Stack_Velocity_Unit.TabIndex = 708
        Me.Label_Stack_Velocity_Unit.Text = "(m/sec)"
        Me.Label_Stack_Velocity_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Cambria", 15.0!)
        Me.Label45.ForeColor = System.Drawing.Color.Gray
        Me.Label45.Location = New System.Drawing.Point(84, 173)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(159, 80)
        Me.Label45.TabIndex = 705
        Me.Label45.Text = "TortaRio Source Sampler XC-5000"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Baro_Unit
        '
        Me.Label_Baro_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Baro_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Baro_Unit.Location = New System.Drawing.Point(46, 259)
        Me.Label_Baro_Unit.Name = "Label_Baro_Unit"
        Me.Label_Baro_Unit.Size = New System.Drawing.Size(63, 20)
        Me.Label_Baro_Unit.TabIndex = 802
        Me.Label_Baro_Unit.Text = "(in.)"
        Me.Label_Baro_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Velocity
        '
        Me.Label_Velocity.BackColor = System.Drawing.Color.Transparent
        Me.Label_Velocity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label_Velocity.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Velocity.Location = New System.Drawing.Point(12, 177)
        Me.Label_Velocity.Name = "Label_Velocity"
        Me.Label_Velocity.Size = New System.Drawing.Size(72, 28)
        Me.Label_Velocity.TabIndex = 702
        Me.Label_Velocity.Text = "Velocity"
        Me.Label_Velocity.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Baro
        '
        Me.Label_Baro.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baro.ForeColor = System.Drawing.Color.Green
        Me.Label_Baro.Location = New System.Drawing.Point(-20, 258)
        Me.Label_Baro.Name = "Label_Baro"
        Me.Label_Baro.Size = New System.Drawing.Size(71, 24)
        Me.Label_Baro.TabIndex = 801
        Me.Label_Baro.Text = "--"
        Me.Label_Baro.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_bypass_buttons
        '
        Me.Panel_bypass_buttons.Controls.Add(Me.Button_Bypass_STOP)
        Me.Panel_bypass_buttons.Controls.Add(Me.Button_Bypass_UU)
        Me.Panel_bypass_buttons.Controls.Add(Me.Button_Bypass_U)
        Me.Panel_bypass_buttons.Controls.Add(Me.Button_Bypass_D)
        Me.Panel_bypass_buttons.Controls.Add(Me.Button_Bypass_DD)
        Me.Panel_bypass_buttons.Location = New System.Drawing.Point(346, 350)
        Me.Panel_bypass_buttons.Name = "Panel_bypass_buttons"
        Me.Panel_bypass_buttons.Size = New System.Drawing.Size(29, 154)
        Me.Panel_bypass_buttons.TabIndex = 700
        '
        'Button_Bypass_STOP
        '
        Me.Button_Bypass_STOP.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_STOP.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_STOP.Image = CType(resources.GetObject("Button_Bypass_STOP.Image"), System.Drawing.Image)
        Me.Button_Bypass_STOP.Location = New System.Drawing.Point(-1, 59)
        Me.Button_Bypass_STOP.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_STOP.Name = "Button_Bypass_STOP"
        Me.Button_Bypass_STOP.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_STOP.TabIndex = 653
        Me.Button_Bypass_STOP.UseVisualStyleBackColor = True
        '
        'Button_Bypass_UU
        '
        Me.Button_Bypass_UU.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_UU.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_UU.Image = CType(resources.GetObject("Button_Bypass_UU.Image"), System.Drawing.Image)
        Me.Button_Bypass_UU.Location = New System.Drawing.Point(-1, 0)
        Me.Button_Bypass_UU.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_UU.Name = "Button_Bypass_UU"
        Me.Button_Bypass_UU.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_UU.TabIndex = 651
        Me.Button_Bypass_UU.UseVisualStyleBackColor = True
        '
        'Button_Bypass_U
        '
        Me.Button_Bypass_U.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_U.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_U.Image = CType(resources.GetObject("Button_Bypass_U.Image"), System.Drawing.Image)
        Me.Button_Bypass_U.Location = New System.Drawing.Point(-1, 29)
        Me.Button_Bypass_U.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_U.Name = "Button_Bypass_U"
        Me.Button_Bypass_U.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_U.TabIndex = 652
        Me.Button_Bypass_U.UseVisualStyleBackColor = True
        '
        'Button_Bypass_D
        '
        Me.Button_Bypass_D.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_D.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_D.Image = CType(resources.GetObject("Button_Bypass_D.Image"), System.Drawing.Image)
        Me.Button_Bypass_D.Location = New System.Drawing.Point(-1, 87)
        Me.Button_Bypass_D.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_D.Name = "Button_Bypass_D"
        Me.Button_Bypass_D.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_D.TabIndex = 654
        Me.Button_Bypass_D.UseVisualStyleBackColor = True
        '
        'Button_Bypass_DD
        '
        Me.Button_Bypass_DD.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Bypass_DD.ForeColor = System.Drawing.Color.Orchid
        Me.Button_Bypass_DD.Image = CType(resources.GetObject("Button_Bypass_DD.Image"), System.Drawing.Image)
        Me.Button_Bypass_DD.Location = New System.Drawing.Point(-1, 116)
        Me.Button_Bypass_DD.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Bypass_DD.Name = "Button_Bypass_DD"
        Me.Button_Bypass_DD.Size = New System.Drawing.Size(22, 30)
        Me.Button_Bypass_DD.TabIndex = 655
        Me.Button_Bypass_DD.UseVisualStyleBackColor = True
        '
        'Panel_Pump_Cntl
        '
        Me.Panel_Pump_Cntl.Controls.Add(Me.Label_Pump_OFF)
        Me.Panel_Pump_Cntl.Controls.Add(Me.Label_Pump_ON)
        Me.Panel_Pump_Cntl.Controls.Add(Me.RadioButton_OFF)
        Me.Panel_Pump_Cntl.Controls.Add(Me.RadioButton_ON)
        Me.Panel_Pump_Cntl.Location = New System.Drawing.Point(639, 411)
        Me.Panel_Pump_Cntl.Name = "Panel_Pump_Cntl"
        Me.Panel_Pump_Cntl.Size = New System.Drawing.Size(63, 50)
        Me.Panel_Pump_Cntl.TabIndex = 683
        '
        'Label_Pump_OFF
        '
        Me.Label_Pump_OFF.AutoSize = True
        Me.Label_Pump_OFF.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pump_OFF.Location = New System.Drawing.Point(15, 30)
        Me.Label_Pump_OFF.Name = "Label_Pump_OFF"
        Me.Label_Pump_OFF.Size = New System.Drawing.Size(38, 17)
        Me.Label_Pump_OFF.TabIndex = 660
        Me.Label_Pump_OFF.Text = "OFF"
        '
        'Label_Pump_ON
        '
        Me.Label_Pump_ON.AutoSize = True
        Me.Label_Pump_ON.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pump_ON.Location = New System.Drawing.Point(15, 8)
        Me.Label_Pump_ON.Name = "Label_Pump_ON"
        Me.Label_Pump_ON.Size = New System.Drawing.Size(31, 17)
        Me.Label_Pump_ON.TabIndex = 659
        Me.Label_Pump_ON.Text = "ON"
        '
        'RadioButton_OFF
        '
        Me.RadioButton_OFF.AutoSize = True
        Me.RadioButton_OFF.Location = New System.Drawing.Point(3, 33)
        Me.RadioButton_OFF.Margin = New System.Windows.Forms.Padding(0)
        Me.RadioButton_OFF.Name = "RadioButton_OFF"
        Me.RadioButton_OFF.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_OFF.TabIndex = 658
        Me.RadioButton_OFF.UseVisualStyleBackColor = True
        '
        'RadioButton_ON
        '
        Me.RadioButton_ON.AutoSize = True
        Me.RadioButton_ON.Checked = True
        Me.RadioButton_ON.Location = New System.Drawing.Point(3, 10)
        Me.RadioButton_ON.Name = "RadioButton_ON"
        Me.RadioButton_ON.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_ON.TabIndex = 657
        Me.RadioButton_ON.TabStop = True
        Me.RadioButton_ON.UseVisualStyleBackColor = True
        '
        'Label_EXIT
        '
        Me.Label_EXIT.AutoSize = True
        Me.Label_EXIT.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_EXIT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_EXIT.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_EXIT.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_EXIT.Location = New System.Drawing.Point(625, 23)
        Me.Label_EXIT.Name = "Label_EXIT"
        Me.Label_EXIT.Size = New System.Drawing.Size(2, 26)
        Me.Label_EXIT.TabIndex = 6
        '
        'Label_Exit_TC
        '
        Me.Label_Exit_TC.BackColor = System.Drawing.Color.Transparent
        Me.Label_Exit_TC.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Exit_TC.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Exit_TC.Location = New System.Drawing.Point(547, 18)
        Me.Label_Exit_TC.Name = "Label_Exit_TC"
        Me.Label_Exit_TC.Size = New System.Drawing.Size(60, 26)
        Me.Label_Exit_TC.TabIndex = 661
        Me.Label_Exit_TC.Text = "Exit"
        Me.Label_Exit_TC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_DGM_Unit
        '
        Me.Label_DGM_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_DGM_Unit.Location = New System.Drawing.Point(272, 371)
        Me.Label_DGM_Unit.Name = "Label_DGM_Unit"
        Me.Label_DGM_Unit.Size = New System.Drawing.Size(42, 20)
        Me.Label_DGM_Unit.TabIndex = 660
        Me.Label_DGM_Unit.Text = "."
        Me.Label_DGM_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_DGM_
        '
        Me.Label_DGM_.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_DGM_.Location = New System.Drawing.Point(198, 254)
        Me.Label_DGM_.Name = "Label_DGM_"
        Me.Label_DGM_.Size = New System.Drawing.Size(77, 20)
        Me.Label_DGM_.TabIndex = 656
        Me.Label_DGM_.Text = "DGM"
        Me.Label_DGM_.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Delta_H_Unit
        '
        Me.Label_Delta_H_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_H_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_H_Unit.Location = New System.Drawing.Point(117, 427)
        Me.Label_Delta_H_Unit.Name = "Label_Delta_H_Unit"
        Me.Label_Delta_H_Unit.Size = New System.Drawing.Size(49, 20)
        Me.Label_Delta_H_Unit.TabIndex = 643
        Me.Label_Delta_H_Unit.Text = "(Inch)"
        Me.Label_Delta_H_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Unit
        '
        Me.Button_Unit.Location = New System.Drawing.Point(867, 427)
        Me.Button_Unit.Name = "Button_Unit"
        Me.Button_Unit.Size = New System.Drawing.Size(39, 20)
        Me.Button_Unit.TabIndex = 629
        Me.Button_Unit.Text = "Unit"
        Me.Button_Unit.UseVisualStyleBackColor = True
        '
        'Label_Delta_P
        '
        Me.Label_Delta_P.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Delta_P.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_P.Location = New System.Drawing.Point(278, 223)
        Me.Label_Delta_P.Name = "Label_Delta_P"
        Me.Label_Delta_P.Size = New System.Drawing.Size(64, 26)
        Me.Label_Delta_P.TabIndex = 581
        Me.Label_Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delta_P_Unit
        '
        Me.Label_Delta_P_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_P_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_P_Unit.Location = New System.Drawing.Point(278, 200)
        Me.Label_Delta_P_Unit.Name = "Label_Delta_P_Unit"
        Me.Label_Delta_P_Unit.Size = New System.Drawing.Size(64, 20)
        Me.Label_Delta_P_Unit.TabIndex = 641
        Me.Label_Delta_P_Unit.Text = "(Inch)"
        Me.Label_Delta_P_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delta_H
        '
        Me.Label_Delta_H.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Delta_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_H.Location = New System.Drawing.Point(104, 446)
        Me.Label_Delta_H.Name = "Label_Delta_H"
        Me.Label_Delta_H.Size = New System.Drawing.Size(60, 26)
        Me.Label_Delta_H.TabIndex = 580
        Me.Label_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Stack
        '
        Me.Label_Stack.AutoSize = True
        Me.Label_Stack.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Stack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Stack.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Stack.Location = New System.Drawing.Point(75, 121)
        Me.Label_Stack.Name = "Label_Stack"
        Me.Label_Stack.Size = New System.Drawing.Size(45, 26)
        Me.Label_Stack.TabIndex = 3
        Me.Label_Stack.Text = "123"
        '
        'Label_Stack_
        '
        Me.Label_Stack_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Stack_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stack_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Stack_.Location = New System.Drawing.Point(0, 124)
        Me.Label_Stack_.Name = "Label_Stack_"
        Me.Label_Stack_.Size = New System.Drawing.Size(74, 17)
        Me.Label_Stack_.TabIndex = 638
        Me.Label_Stack_.Text = "Stack"
        Me.Label_Stack_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Probe_
        '
        Me.Label_Probe_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Probe_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Probe_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Probe_.Location = New System.Drawing.Point(172, 72)
        Me.Label_Probe_.Name = "Label_Probe_"
        Me.Label_Probe_.Size = New System.Drawing.Size(59, 17)
        Me.Label_Probe_.TabIndex = 636
        Me.Label_Probe_.Text = "Probe"
        Me.Label_Probe_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_AUX
        '
        Me.Label_AUX.AutoSize = True
        Me.Label_AUX.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_AUX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_AUX.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_AUX.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_AUX.Location = New System.Drawing.Point(616, 138)
        Me.Label_AUX.Name = "Label_AUX"
        Me.Label_AUX.Size = New System.Drawing.Size(2, 26)
        Me.Label_AUX.TabIndex = 5
        '
        'Label_Sample_Line_
        '
        Me.Label_Sample_Line_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Sample_Line_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sample_Line_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Sample_Line_.Location = New System.Drawing.Point(605, 82)
        Me.Label_Sample_Line_.Name = "Label_Sample_Line_"
        Me.Label_Sample_Line_.Size = New System.Drawing.Size(70, 59)
        Me.Label_Sample_Line_.TabIndex = 635
        Me.Label_Sample_Line_.Text = "Sample Line [AUX]"
        Me.Label_Sample_Line_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Oven_
        '
        Me.Label_Oven_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Oven_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Oven_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Oven_.Location = New System.Drawing.Point(281, 107)
        Me.Label_Oven_.Name = "Label_Oven_"
        Me.Label_Oven_.Size = New System.Drawing.Size(74, 17)
        Me.Label_Oven_.TabIndex = 632
        Me.Label_Oven_.Text = "Oven"
        Me.Label_Oven_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Bypass_
        '
        Me.Label_Bypass_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Bypass_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Bypass_.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Bypass_.Location = New System.Drawing.Point(289, 267)
        Me.Label_Bypass_.Name = "Label_Bypass_"
        Me.Label_Bypass_.Size = New System.Drawing.Size(100, 20)
        Me.Label_Bypass_.TabIndex = 623
        Me.Label_Bypass_.Text = "By-pass"
        Me.Label_Bypass_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TrackBar_Bypass
        '
        Me.TrackBar_Bypass.BackColor = System.Drawing.Color.FromArgb(CType(CType(168, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.TrackBar_Bypass.Location = New System.Drawing.Point(316, 349)
        Me.TrackBar_Bypass.Margin = New System.Windows.Forms.Padding(0)
        Me.TrackBar_Bypass.Maximum = 1000
        Me.TrackBar_Bypass.Name = "TrackBar_Bypass"
        Me.TrackBar_Bypass.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.TrackBar_Bypass.Size = New System.Drawing.Size(45, 146)
        Me.TrackBar_Bypass.TabIndex = 608
        Me.TrackBar_Bypass.TickFrequency = 50
        Me.TrackBar_Bypass.Value = 300
        '
        'Label_By_Pass
        '
        Me.Label_By_Pass.BackColor = System.Drawing.Color.White
        Me.Label_By_Pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_By_Pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_By_Pass.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_By_Pass.Location = New System.Drawing.Point(316, 333)
        Me.Label_By_Pass.Name = "Label_By_Pass"
        Me.Label_By_Pass.Size = New System.Drawing.Size(45, 16)
        Me.Label_By_Pass.TabIndex = 604
        Me.Label_By_Pass.Text = "100.0"
        Me.Label_By_Pass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_DGM
        '
        Me.Label_DGM.BackColor = System.Drawing.Color.Transparent
        Me.Label_DGM.Font = New System.Drawing.Font("Microsoft Yi Baiti", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Label_DGM.ForeColor = System.Drawing.Color.White
        Me.Label_DGM.Location = New System.Drawing.Point(188, 371)
        Me.Label_DGM.Name = "Label_DGM"
        Me.Label_DGM.Size = New System.Drawing.Size(79, 22)
        Me.Label_DGM.TabIndex = 588
        Me.Label_DGM.Text = "0.0"
        Me.Label_DGM.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_DGM
        '
        Me.Label_TC_DGM.AutoSize = True
        Me.Label_TC_DGM.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_TC_DGM.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_TC_DGM.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_DGM.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_TC_DGM.Location = New System.Drawing.Point(197, 274)
        Me.Label_TC_DGM.Name = "Label_TC_DGM"
        Me.Label_TC_DGM.Size = New System.Drawing.Size(2, 26)
        Me.Label_TC_DGM.TabIndex = 7
        '
        'Label_Base_Temperature
        '
        Me.Label_Base_Temperature.BackColor = System.Drawing.Color.Transparent
        Me.Label_Base_Temperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Base_Temperature.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Base_Temperature.Location = New System.Drawing.Point(3, 147)
        Me.Label_Base_Temperature.Name = "Label_Base_Temperature"
        Me.Label_Base_Temperature.Size = New System.Drawing.Size(74, 17)
        Me.Label_Base_Temperature.TabIndex = 847
        Me.Label_Base_Temperature.Text = "Base Temp."
        Me.Label_Base_Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_Base_Temperature.Visible = False
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.OldLace
        Me.Panel7.Controls.Add(Me.Label_Mode)
        Me.Panel7.Controls.Add(Me.Panel_Buttons_Main)
        Me.Panel7.Controls.Add(Me.Button_Save_Current)
        Me.Panel7.Controls.Add(Me.TextBox_Notes)
        Me.Panel7.Controls.Add(Me.Label_Notes)
        Me.Panel7.Controls.Add(Me.Label_Saved)
        Me.Panel7.Controls.Add(Me.Panel4)
        Me.Panel7.Controls.Add(Me.Panel2)
        Me.Panel7.Controls.Add(Me.Panel_Traverse)
        Me.Panel7.Location = New System.Drawing.Point(698, -5)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(269, 546)
        Me.Panel7.TabIndex = 706
        '
        'Label_Mode
        '
        Me.Label_Mode.BackColor = System.Drawing.Color.Transparent
        Me.Label_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Mode.ForeColor = System.Drawing.Color.Black
        Me.Label_Mode.Location = New System.Drawing.Point(48, 520)
        Me.Label_Mode.Name = "Label_Mode"
        Me.Label_Mode.Size = New System.Drawing.Size(206, 20)
        Me.Label_Mode.TabIndex = 845
        Me.Label_Mode.Text = "Ver:"
        Me.Label_Mode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Buttons_Main
        '
        Me.Panel_Buttons_Main.BackColor = System.Drawing.Color.Silver
        Me.Panel_Buttons_Main.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Buttons_Main.Controls.Add(Me.Button_Clr_Alarm)
        Me.Panel_Buttons_Main.Controls.Add(Me.CheckBox_Pause_at_End_Pt)
        Me.Panel_Buttons_Main.Controls.Add(Me.Button_Pause)
        Me.Panel_Buttons_Main.Controls.Add(Me.Button_Start)
        Me.Panel_Buttons_Main.Controls.Add(Me.Button_Leak_Test)
        Me.Panel_Buttons_Main.Controls.Add(Me.Button_Statistics)
        Me.Panel_Buttons_Main.Location = New System.Drawing.Point(0, 292)
        Me.Panel_Buttons_Main.Name = "Panel_Buttons_Main"
        Me.Panel_Buttons_Main.Size = New System.Drawing.Size(256, 90)
        Me.Panel_Buttons_Main.TabIndex = 811
        '
        'Button_Clr_Alarm
        '
        Me.Button_Clr_Alarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Clr_Alarm.ForeColor = System.Drawing.Color.Sienna
        Me.Button_Clr_Alarm.Location = New System.Drawing.Point(8, 33)
        Me.Button_Clr_Alarm.Name = "Button_Clr_Alarm"
        Me.Button_Clr_Alarm.Size = New System.Drawing.Size(110, 27)
        Me.Button_Clr_Alarm.TabIndex = 808
        Me.Button_Clr_Alarm.Text = "Clear Alarm"
        Me.Button_Clr_Alarm.UseVisualStyleBackColor = True
        '
        'CheckBox_Pause_at_End_Pt
        '
        Me.CheckBox_Pause_at_End_Pt.AutoSize = True
        Me.CheckBox_Pause_at_End_Pt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Pause_at_End_Pt.Location = New System.Drawing.Point(11, 65)
        Me.CheckBox_Pause_at_End_Pt.Name = "CheckBox_Pause_at_End_Pt"
        Me.CheckBox_Pause_at_End_Pt.Size = New System.Drawing.Size(235, 19)
        Me.CheckBox_Pause_at_End_Pt.TabIndex = 807
        Me.CheckBox_Pause_at_End_Pt.Text = "Pause at the end of current point"
        Me.CheckBox_Pause_at_End_Pt.UseVisualStyleBackColor = True
        '
        'Button_Pause
        '
        Me.Button_Pause.BackColor = System.Drawing.Color.PaleGreen
        Me.Button_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Pause.ForeColor = System.Drawing.Color.Black
        Me.Button_Pause.Location = New System.Drawing.Point(135, 3)
        Me.Button_Pause.Name = "Button_Pause"
        Me.Button_Pause.Size = New System.Drawing.Size(110, 27)
        Me.Button_Pause.TabIndex = 7
        Me.Button_Pause.Text = "Go"
        Me.Button_Pause.UseVisualStyleBackColor = False
        '
        'Button_Start
        '
        Me.Button_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Button_Start.Location = New System.Drawing.Point(135, 33)
        Me.Button_Start.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(110, 27)
        Me.Button_Start.TabIndex = 617
        Me.Button_Start.Text = "Start Test"
        Me.Button_Start.UseVisualStyleBackColor = True
        '
        'Button_Leak_Test
        '
        Me.Button_Leak_Test.Location = New System.Drawing.Point(8, 3)
        Me.Button_Leak_Test.Name = "Button_Leak_Test"
        Me.Button_Leak_Test.Size = New System.Drawing.Size(110, 27)
        Me.Button_Leak_Test.TabIndex = 806
        Me.Button_Leak_Test.Text = "Leak Test"
        Me.Button_Leak_Test.UseVisualStyleBackColor = True
        '
        'Button_Statistics
        '
        Me.Button_Statistics.AutoSize = True
        Me.Button_Statistics.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Statistics.Location = New System.Drawing.Point(9, 35)
        Me.Button_Statistics.Name = "Button_Statistics"
        Me.Button_Statistics.Size = New System.Drawing.Size(110, 28)
        Me.Button_Statistics.TabIndex = 841
        Me.Button_Statistics.Text = "Statistics"
        Me.Button_Statistics.UseVisualStyleBackColor = True
        '
        'Button_Save_Current
        '
        Me.Button_Save_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save_Current.ForeColor = System.Drawing.Color.Black
        Me.Button_Save_Current.Location = New System.Drawing.Point(58, 497)
        Me.Button_Save_Current.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_Save_Current.Name = "Button_Save_Current"
        Me.Button_Save_Current.Size = New System.Drawing.Size(198, 24)
        Me.Button_Save_Current.TabIndex = 818
        Me.Button_Save_Current.Text = "Save Notes/Current Values"
        Me.Button_Save_Current.UseVisualStyleBackColor = True
        '
        'TextBox_Notes
        '
        Me.TextBox_Notes.BackColor = System.Drawing.Color.White
        Me.TextBox_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Notes.Location = New System.Drawing.Point(1, 401)
        Me.TextBox_Notes.Multiline = True
        Me.TextBox_Notes.Name = "TextBox_Notes"
        Me.TextBox_Notes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_Notes.Size = New System.Drawing.Size(255, 96)
        Me.TextBox_Notes.TabIndex = 806
        '
        'Label_Notes
        '
        Me.Label_Notes.AutoSize = True
        Me.Label_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Notes.ForeColor = System.Drawing.Color.Black
        Me.Label_Notes.Location = New System.Drawing.Point(2, 383)
        Me.Label_Notes.Name = "Label_Notes"
        Me.Label_Notes.Size = New System.Drawing.Size(58, 18)
        Me.Label_Notes.TabIndex = 807
        Me.Label_Notes.Text = "Notes:"
        Me.Label_Notes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.Label_Run_Pause)
        Me.Panel4.Location = New System.Drawing.Point(0, 261)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(265, 31)
        Me.Panel4.TabIndex = 810
        '
        'Label_Run_Pause
        '
        Me.Label_Run_Pause.BackColor = System.Drawing.Color.Transparent
        Me.Label_Run_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Run_Pause.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Run_Pause.Location = New System.Drawing.Point(20, 3)
        Me.Label_Run_Pause.Name = "Label_Run_Pause"
        Me.Label_Run_Pause.Size = New System.Drawing.Size(219, 25)
        Me.Label_Run_Pause.TabIndex = 805
        Me.Label_Run_Pause.Text = ".....Sampling....."
        Me.Label_Run_Pause.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label_K_Type)
        Me.Panel2.Controls.Add(Me.Label_K_Factor)
        Me.Panel2.Location = New System.Drawing.Point(-3, 234)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(263, 31)
        Me.Panel2.TabIndex = 809
        '
        'Label_K_Type
        '
        Me.Label_K_Type.BackColor = System.Drawing.Color.Transparent
        Me.Label_K_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_K_Type.ForeColor = System.Drawing.Color.Blue
        Me.Label_K_Type.Location = New System.Drawing.Point(7, 2)
        Me.Label_K_Type.Name = "Label_K_Type"
        Me.Label_K_Type.Size = New System.Drawing.Size(190, 20)
        Me.Label_K_Type.TabIndex = 803
        Me.Label_K_Type.Text = "K-Factor (Dynamic):"
        Me.Label_K_Type.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_K_Factor
        '
        Me.Label_K_Factor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_K_Factor.ForeColor = System.Drawing.Color.Blue
        Me.Label_K_Factor.Location = New System.Drawing.Point(191, 1)
        Me.Label_K_Factor.Name = "Label_K_Factor"
        Me.Label_K_Factor.Size = New System.Drawing.Size(63, 24)
        Me.Label_K_Factor.TabIndex = 798
        Me.Label_K_Factor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Traverse
        '
        Me.Panel_Traverse.BackgroundImage = CType(resources.GetObject("Panel_Traverse.BackgroundImage"), System.Drawing.Image)
        Me.Panel_Traverse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_Traverse_Pt)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_Traverse)
        Me.Panel_Traverse.Controls.Add(Me.Label_Time_Remained)
        Me.Panel_Traverse.Controls.Add(Me.Label_Sample_Time)
        Me.Panel_Traverse.Controls.Add(Me.Label_Est_Time_Rem)
        Me.Panel_Traverse.Controls.Add(Me.Label29)
        Me.Panel_Traverse.Controls.Add(Me.Label_Line)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_Pt_)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_Pt)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_PT_Time_Remd)
        Me.Panel_Traverse.Controls.Add(Me.Label_Point_)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_Pt_Total)
        Me.Panel_Traverse.Controls.Add(Me.Label_Port_)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_Port)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_Point)
        Me.Panel_Traverse.Controls.Add(Me.Label_Current_)
        Me.Panel_Traverse.Controls.Add(Me.Label_Next_)
        Me.Panel_Traverse.Controls.Add(Me.Label_Next_Port)
        Me.Panel_Traverse.Controls.Add(Me.Label_Next_Point)
        Me.Panel_Traverse.Location = New System.Drawing.Point(0, 4)
        Me.Panel_Traverse.Name = "Panel_Traverse"
        Me.Panel_Traverse.Size = New System.Drawing.Size(260, 245)
        Me.Panel_Traverse.TabIndex = 683
        Me.Panel_Traverse.Visible = False
        '
        'Label_Current_Traverse_Pt
        '
        Me.Label_Current_Traverse_Pt.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_Traverse_Pt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Traverse_Pt.Location = New System.Drawing.Point(10, -4)
        Me.Label_Current_Traverse_Pt.Name = "Label_Current_Traverse_Pt"
        Me.Label_Current_Traverse_Pt.Size = New System.Drawing.Size(240, 24)
        Me.Label_Current_Traverse_Pt.TabIndex = 683
        Me.Label_Current_Traverse_Pt.Text = "Current Traverse Point"
        Me.Label_Current_Traverse_Pt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_Traverse
        '
        Me.Label_Current_Traverse.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_Traverse.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Traverse.ForeColor = System.Drawing.Color.Green
        Me.Label_Current_Traverse.Location = New System.Drawing.Point(134, 139)
        Me.Label_Current_Traverse.Name = "Label_Current_Traverse"
        Me.Label_Current_Traverse.Size = New System.Drawing.Size(35, 24)
        Me.Label_Current_Traverse.TabIndex = 684
        Me.Label_Current_Traverse.Text = "of"
        Me.Label_Current_Traverse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Time_Remained
        '
        Me.Label_Time_Remained.BackColor = System.Drawing.Color.White
        Me.Label_Time_Remained.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time_Remained.ForeColor = System.Drawing.Color.Black
        Me.Label_Time_Remained.Location = New System.Drawing.Point(156, 201)
        Me.Label_Time_Remained.Name = "Label_Time_Remained"
        Me.Label_Time_Remained.Size = New System.Drawing.Size(95, 24)
        Me.Label_Time_Remained.TabIndex = 824
        Me.Label_Time_Remained.Text = "--"
        Me.Label_Time_Remained.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Sample_Time
        '
        Me.Label_Sample_Time.BackColor = System.Drawing.Color.Transparent
        Me.Label_Sample_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Sample_Time.ForeColor = System.Drawing.Color.Black
        Me.Label_Sample_Time.Location = New System.Drawing.Point(156, 174)
        Me.Label_Sample_Time.Name = "Label_Sample_Time"
        Me.Label_Sample_Time.Size = New System.Drawing.Size(95, 24)
        Me.Label_Sample_Time.TabIndex = 823
        Me.Label_Sample_Time.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Est_Time_Rem
        '
        Me.Label_Est_Time_Rem.BackColor = System.Drawing.Color.Transparent
        Me.Label_Est_Time_Rem.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Est_Time_Rem.ForeColor = System.Drawing.Color.Black
        Me.Label_Est_Time_Rem.Location = New System.Drawing.Point(-18, 201)
        Me.Label_Est_Time_Rem.Name = "Label_Est_Time_Rem"
        Me.Label_Est_Time_Rem.Size = New System.Drawing.Size(168, 24)
        Me.Label_Est_Time_Rem.TabIndex = 822
        Me.Label_Est_Time_Rem.Text = "Est. Time Rem.:"
        Me.Label_Est_Time_Rem.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(5, 174)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(143, 24)
        Me.Label29.TabIndex = 821
        Me.Label29.Text = "Sampled Time:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Line
        '
        Me.Label_Line.BackColor = System.Drawing.Color.Green
        Me.Label_Line.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Line.Location = New System.Drawing.Point(94, 137)
        Me.Label_Line.Name = "Label_Line"
        Me.Label_Line.Size = New System.Drawing.Size(121, 1)
        Me.Label_Line.TabIndex = 820
        Me.Label_Line.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_Pt_
        '
        Me.Label_Current_Pt_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_Pt_.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Pt_.ForeColor = System.Drawing.Color.Green
        Me.Label_Current_Pt_.Location = New System.Drawing.Point(-11, 142)
        Me.Label_Current_Pt_.Name = "Label_Current_Pt_"
        Me.Label_Current_Pt_.Size = New System.Drawing.Size(99, 24)
        Me.Label_Current_Pt_.TabIndex = 714
        Me.Label_Current_Pt_.Text = "Current"
        Me.Label_Current_Pt_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Current_Pt
        '
        Me.Label_Current_Pt.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_Pt.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Pt.ForeColor = System.Drawing.Color.Green
        Me.Label_Current_Pt.Location = New System.Drawing.Point(91, 135)
        Me.Label_Current_Pt.Name = "Label_Current_Pt"
        Me.Label_Current_Pt.Size = New System.Drawing.Size(50, 33)
        Me.Label_Current_Pt.TabIndex = 712
        Me.Label_Current_Pt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_PT_Time_Remd
        '
        Me.Label_Current_PT_Time_Remd.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_PT_Time_Remd.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_PT_Time_Remd.ForeColor = System.Drawing.Color.Purple
        Me.Label_Current_PT_Time_Remd.Location = New System.Drawing.Point(-8, 18)
        Me.Label_Current_PT_Time_Remd.Name = "Label_Current_PT_Time_Remd"
        Me.Label_Current_PT_Time_Remd.Size = New System.Drawing.Size(277, 28)
        Me.Label_Current_PT_Time_Remd.TabIndex = 709
        Me.Label_Current_PT_Time_Remd.Text = "-"
        Me.Label_Current_PT_Time_Remd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Point_
        '
        Me.Label_Point_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Point_.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Point_.Location = New System.Drawing.Point(155, 46)
        Me.Label_Point_.Name = "Label_Point_"
        Me.Label_Point_.Size = New System.Drawing.Size(57, 24)
        Me.Label_Point_.TabIndex = 710
        Me.Label_Point_.Text = "Point"
        Me.Label_Point_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_Pt_Total
        '
        Me.Label_Current_Pt_Total.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_Pt_Total.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Pt_Total.ForeColor = System.Drawing.Color.Green
        Me.Label_Current_Pt_Total.Location = New System.Drawing.Point(167, 135)
        Me.Label_Current_Pt_Total.Name = "Label_Current_Pt_Total"
        Me.Label_Current_Pt_Total.Size = New System.Drawing.Size(50, 33)
        Me.Label_Current_Pt_Total.TabIndex = 713
        Me.Label_Current_Pt_Total.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Port_
        '
        Me.Label_Port_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Port_.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port_.Location = New System.Drawing.Point(87, 46)
        Me.Label_Port_.Name = "Label_Port_"
        Me.Label_Port_.Size = New System.Drawing.Size(63, 24)
        Me.Label_Port_.TabIndex = 660
        Me.Label_Port_.Text = "Port"
        Me.Label_Port_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_Port
        '
        Me.Label_Current_Port.BackColor = System.Drawing.Color.Yellow
        Me.Label_Current_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Port.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Current_Port.Location = New System.Drawing.Point(93, 69)
        Me.Label_Current_Port.Name = "Label_Current_Port"
    End Sub
#End Region

End Class
