Partial Class Set_Sample_Time_201a
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '''
        ''' Label_TP35
        ''' 
        Me.Label_TP35.Text = "35"
        Me.Label_TP35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP36
        ''' 
        Me.Label_TP36.BackColor = System.Drawing.Color.White
        Me.Label_TP36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP36.Location = New System.Drawing.Point(0, 910)
        Me.Label_TP36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP36.Name = "Label_TP36"
        Me.Label_TP36.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP36.TabIndex = 42
        Me.Label_TP36.Text = "36"
        Me.Label_TP36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP37
        ''' 
        Me.Label_TP37.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP37.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP37.Location = New System.Drawing.Point(0, 936)
        Me.Label_TP37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP37.Name = "Label_TP37"
        Me.Label_TP37.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP37.TabIndex = 43
        Me.Label_TP37.Text = "37"
        Me.Label_TP37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP38
        ''' 
        Me.Label_TP38.BackColor = System.Drawing.Color.White
        Me.Label_TP38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP38.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP38.Location = New System.Drawing.Point(0, 962)
        Me.Label_TP38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP38.Name = "Label_TP38"
        Me.Label_TP38.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP38.TabIndex = 44
        Me.Label_TP38.Text = "38"
        Me.Label_TP38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP49
        ''' 
        Me.Label_TP49.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP49.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP49.Location = New System.Drawing.Point(0, 1248)
        Me.Label_TP49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP49.Name = "Label_TP49"
        Me.Label_TP49.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP49.TabIndex = 55
        Me.Label_TP49.Text = "49"
        Me.Label_TP49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP48
        ''' 
        Me.Label_TP48.BackColor = System.Drawing.Color.White
        Me.Label_TP48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP48.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP48.Location = New System.Drawing.Point(0, 1222)
        Me.Label_TP48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP48.Name = "Label_TP48"
        Me.Label_TP48.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP48.TabIndex = 54
        Me.Label_TP48.Text = "48"
        Me.Label_TP48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP47
        ''' 
        Me.Label_TP47.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP47.Location = New System.Drawing.Point(0, 1196)
        Me.Label_TP47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP47.Name = "Label_TP47"
        Me.Label_TP47.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP47.TabIndex = 53
        Me.Label_TP47.Text = "47"
        Me.Label_TP47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP46
        ''' 
        Me.Label_TP46.BackColor = System.Drawing.Color.White
        Me.Label_TP46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP46.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP46.Location = New System.Drawing.Point(0, 1170)
        Me.Label_TP46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP46.Name = "Label_TP46"
        Me.Label_TP46.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP46.TabIndex = 52
        Me.Label_TP46.Text = "46"
        Me.Label_TP46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP45
        ''' 
        Me.Label_TP45.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP45.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP45.Location = New System.Drawing.Point(0, 1144)
        Me.Label_TP45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP45.Name = "Label_TP45"
        Me.Label_TP45.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP45.TabIndex = 51
        Me.Label_TP45.Text = "45"
        Me.Label_TP45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP44
        ''' 
        Me.Label_TP44.BackColor = System.Drawing.Color.White
        Me.Label_TP44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP44.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP44.Location = New System.Drawing.Point(0, 1118)
        Me.Label_TP44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP44.Name = "Label_TP44"
        Me.Label_TP44.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP44.TabIndex = 50
        Me.Label_TP44.Text = "44"
        Me.Label_TP44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP43
        ''' 
        Me.Label_TP43.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP43.Location = New System.Drawing.Point(0, 1092)
        Me.Label_TP43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP43.Name = "Label_TP43"
        Me.Label_TP43.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP43.TabIndex = 49
        Me.Label_TP43.Text = "43"
        Me.Label_TP43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP42
        ''' 
        Me.Label_TP42.BackColor = System.Drawing.Color.White
        Me.Label_TP42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP42.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP42.Location = New System.Drawing.Point(0, 1066)
        Me.Label_TP42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP42.Name = "Label_TP42"
        Me.Label_TP42.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP42.TabIndex = 48
        Me.Label_TP42.Text = "42"
        Me.Label_TP42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP41
        ''' 
        Me.Label_TP41.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP41.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP41.Location = New System.Drawing.Point(0, 1040)
        Me.Label_TP41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP41.Name = "Label_TP41"
        Me.Label_TP41.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP41.TabIndex = 47
        Me.Label_TP41.Text = "41"
        Me.Label_TP41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP40
        ''' 
        Me.Label_TP40.BackColor = System.Drawing.Color.White
        Me.Label_TP40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP40.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP40.Location = New System.Drawing.Point(0, 1014)
        Me.Label_TP40.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP40.Name = "Label_TP40"
        Me.Label_TP40.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP40.TabIndex = 46
        Me.Label_TP40.Text = "40"
        Me.Label_TP40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP39
        ''' 
        Me.Label_TP39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP39.Location = New System.Drawing.Point(0, 988)
        Me.Label_TP39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP39.Name = "Label_TP39"
        Me.Label_TP39.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP39.TabIndex = 45
        Me.Label_TP39.Text = "39"
        Me.Label_TP39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP1
        ''' 
        Me.Label_TP1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP1.Location = New System.Drawing.Point(0, 0)
        Me.Label_TP1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP1.Name = "Label_TP1"
        Me.Label_TP1.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP1.TabIndex = 7
        Me.Label_TP1.Text = "1"
        Me.Label_TP1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP11
        ''' 
        Me.Label_TP11.BackColor = System.Drawing.Color.Honeydew
        Me.Label_TP11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP11.Location = New System.Drawing.Point(0, 260)
        Me.Label_TP11.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP11.Name = "Label_TP11"
        Me.Label_TP11.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP11.TabIndex = 17
        Me.Label_TP11.Text = "11"
        Me.Label_TP11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_TP2
        ''' 
        Me.Label_TP2.BackColor = System.Drawing.Color.White
        Me.Label_TP2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP2.Location = New System.Drawing.Point(0, 26)
        Me.Label_TP2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_TP2.Name = "Label_TP2"
        Me.Label_TP2.Size = New System.Drawing.Size(42, 26)
        Me.Label_TP2.TabIndex = 8
        Me.Label_TP2.Text = "2"
        Me.Label_TP2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_Pre_Temp39
        ''' 
        Me.Label_Pre_Temp39.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Temp39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Temp39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Temp39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Temp39.Location = New System.Drawing.Point(274, 988)
        Me.Label_Pre_Temp39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Temp39.Name = "Label_Pre_Temp39"
        Me.Label_Pre_Temp39.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Temp39.TabIndex = 892
        Me.Label_Pre_Temp39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_Pre_Cal_Dwell_Time30
        ''' 
        Me.Label_Pre_Cal_Dwell_Time30.BackColor = System.Drawing.Color.White
        Me.Label_Pre_Cal_Dwell_Time30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time30.Location = New System.Drawing.Point(219, 754)
        Me.Label_Pre_Cal_Dwell_Time30.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time30.Name = "Label_Pre_Cal_Dwell_Time30"
        Me.Label_Pre_Cal_Dwell_Time30.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time30.TabIndex = 883
        Me.Label_Pre_Cal_Dwell_Time30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_Pre_Cal_Dwell_Time31
        ''' 
        Me.Label_Pre_Cal_Dwell_Time31.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Pre_Cal_Dwell_Time31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Pre_Cal_Dwell_Time31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pre_Cal_Dwell_Time31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Pre_Cal_Dwell_Time31.Location = New System.Drawing.Point(219, 780)
        Me.Label_Pre_Cal_Dwell_Time31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Pre_Cal_Dwell_Time31.Name = "Label_Pre_Cal_Dwell_Time31"
        Me.Label_Pre_Cal_Dwell_Time31.Size = New System.Drawing.Size(55, 26)
        Me.Label_Pre_Cal_Dwell_Time31.TabIndex = 884
        Me.Label_Pre_Cal_Dwell_Time31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_Volume9
        ''' 
        Me.Label_Volume9.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Volume9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Volume9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Volume9.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label_Volume9.Location = New System.Drawing.Point(552, 208)
        Me.Label_Volume9.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Volume9.Name = "Label_Volume9"
        Me.Label_Volume9.Size = New System.Drawing.Size(60, 26)
        Me.Label_Volume9.TabIndex = 857
        Me.Label_Volume9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_Actual_Dwell_Sec1
        ''' 
        Me.Label_Actual_Dwell_Sec1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Dwell_Sec1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Dwell_Sec1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Dwell_Sec1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Dwell_Sec1.Location = New System.Drawing.Point(429, 0)
        Me.Label_Actual_Dwell_Sec1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Dwell_Sec1.Name = "Label_Actual_Dwell_Sec1"
        Me.Label_Actual_Dwell_Sec1.Size = New System.Drawing.Size(30, 26)
        Me.Label_Actual_Dwell_Sec1.TabIndex = 854
        Me.Label_Actual_Dwell_Sec1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_Actual_Temp1
        ''' 
        Me.Label_Actual_Temp1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Actual_Temp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Actual_Temp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Actual_Temp1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Actual_Temp1.Location = New System.Drawing.Point(459, 0)
        Me.Label_Actual_Temp1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Actual_Temp1.Name = "Label_Actual_Temp1"
        Me.Label_Actual_Temp1.Size = New System.Drawing.Size(38, 26)
        Me.Label_Actual_Temp1.TabIndex = 854
        Me.Label_Actual_Temp1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label15
        ''' 
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label15.Location = New System.Drawing.Point(561, 31)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 24)
        Me.Label15.TabIndex = 856
        Me.Label15.Text = "Volume"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '''
        ''' Label16
        ''' 
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.BlueViolet
        Me.Label16.Location = New System.Drawing.Point(572, 57)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(54, 17)
        Me.Label16.TabIndex = 855
        Me.Label16.Text = "liters"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '''
        ''' Label_Del_P_Unit
        ''' 
        Me.Label_Del_P_Unit.AutoSize = True
        Me.Label_Del_P_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_P_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Unit.ForeColor = System.Drawing.Color.Purple
        Me.Label_Del_P_Unit.Location = New System.Drawing.Point(356, 57)
        Me.Label_Del_P_Unit.Name = "Label_Del_P_Unit"
        Me.Label_Del_P_Unit.Size = New System.Drawing.Size(32, 17)
        Me.Label_Del_P_Unit.TabIndex = 857
        Me.Label_Del_P_Unit.Text = "mm"
        Me.Label_Del_P_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '''
        ''' Panel_Main
        ''' 
        Me.Panel_Main.Controls.Add(Me.Label22)
        Me.Panel_Main.Controls.Add(Me.Label24)
        Me.Panel_Main.Controls.Add(Me.Label23)
        Me.Panel_Main.Controls.Add(Me.Label_Avg_TS)
        Me.Panel_Main.Controls.Add(Me.Label_Del_P_Unit)
        Me.Panel_Main.Controls.Add(Me.Button_Accept)
        Me.Panel_Main.Controls.Add(Me.Label15)
        Me.Panel_Main.Controls.Add(Me.Label16)
        Me.Panel_Main.Controls.Add(Me.Label18)
        Me.Panel_Main.Controls.Add(Me.Label17)
        Me.Panel_Main.Controls.Add(Me.Label14)
        Me.Panel_Main.Controls.Add(Me.Label13)
        Me.Panel_Main.Controls.Add(Me.Label_Stack_Temp_Actual)
        Me.Panel_Main.Controls.Add(Me.Label_Stack_Temperature_Pre)
        Me.Panel_Main.Controls.Add(Me.Label_Pre_Del_P_Unit)
        Me.Panel_Main.Controls.Add(Me.Label10)
        Me.Panel_Main.Controls.Add(Me.Label9)
        Me.Panel_Main.Controls.Add(Me.Label8)
        Me.Panel_Main.Controls.Add(Me.Label7)
        Me.Panel_Main.Controls.Add(Me.Label6)
        Me.Panel_Main.Controls.Add(Me.Label5)
        Me.Panel_Main.Controls.Add(Me.Label4)
        Me.Panel_Main.Controls.Add(Me.Label3)
        Me.Panel_Main.Controls.Add(Me.Label2)
        Me.Panel_Main.Controls.Add(Me.Label1)
        Me.Panel_Main.Controls.Add(Me.Label36)
        Me.Panel_Main.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel_Main.Controls.Add(Me.Label_Temp_Avg)
        Me.Panel_Main.Location = New System.Drawing.Point(4, 64)
        Me.Panel_Main.Name = "Panel_Main"
        Me.Panel_Main.Size = New System.Drawing.Size(655, 441)
        Me.Panel_Main.TabIndex = 858
        '''
        ''' Label22
        ''' 
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(295, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(48, 17)
        Me.Label22.TabIndex = 896
        Me.Label22.Text = "Stack"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '''
        ''' Label24
        ''' 
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(294, 38)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(53, 17)
        Me.Label24.TabIndex = 895
        Me.Label24.Text = "Temp."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '''
        ''' Label23
        ''' 
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(495, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(48, 17)
        Me.Label23.TabIndex = 894
        Me.Label23.Text = "Stack"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '''
        ''' Label_Avg_TS
        ''' 
        Me.Label_Avg_TS.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Avg_TS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Avg_TS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Avg_TS.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Avg_TS.Location = New System.Drawing.Point(289, 408)
        Me.Label_Avg_TS.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Avg_TS.Name = "Label_Avg_TS"
        Me.Label_Avg_TS.Size = New System.Drawing.Size(55, 26)
        Me.Label_Avg_TS.TabIndex = 891
        Me.Label_Avg_TS.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Label_Temp_Avg
        ''' 
        Me.Label_Temp_Avg.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Temp_Avg.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Temp_Avg.Location = New System.Drawing.Point(123, 404)
        Me.Label_Temp_Avg.Name = "Label_Temp_Avg"
        Me.Label_Temp_Avg.Size = New System.Drawing.Size(163, 31)
        Me.Label_Temp_Avg.TabIndex = 892
        Me.Label_Temp_Avg.Text = "Average Stack Temp."
        Me.Label_Temp_Avg.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '''
        ''' Panel_Sample_Time
        ''' 
        Me.Panel_Sample_Time.Controls.Add(Me.Label_Total_Minutes)
        Me.Panel_Sample_Time.Controls.Add(Me.Label21)
        Me.Panel_Sample_Time.Controls.Add(Me.Label20)
        Me.Panel_Sample_Time.Controls.Add(Me.TextBox_First_PT_Traverse_Time)
        Me.Panel_Sample_Time.Controls.Add(Me.Label19)
        Me.Panel_Sample_Time.Location = New System.Drawing.Point(4, 6)
        Me.Panel_Sample_Time.Name = "Panel_Sample_Time"
        Me.Panel_Sample_Time.Size = New System.Drawing.Size(636, 53)
        Me.Panel_Sample_Time.TabIndex = 859
        '''
        ''' TextBox_First_PT_Traverse_Time
        ''' 
        Me.TextBox_First_PT_Traverse_Time.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.TextBox_First_PT_Traverse_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_First_PT_Traverse_Time.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_First_PT_Traverse_Time.Location = New System.Drawing.Point(314, 0)
        Me.TextBox_First_PT_Traverse_Time.Margin = New System.Windows.Forms.Padding(0)
        Me.TextBox_First_PT_Traverse_Time.Name = "TextBox_First_PT_Traverse_Time"
        Me.TextBox_First_PT_Traverse_Time.Size = New System.Drawing.Size(43, 26)
        Me.TextBox_First_PT_Traverse_Time.TabIndex = 850
        Me.TextBox_First_PT_Traverse_Time.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '''
        ''' Label_Stats
        ''' 
        Me.Label_Stats.AutoSize = True
        Me.Label_Stats.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Stats.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Stats.Location = New System.Drawing.Point(207, 2)
        Me.Label_Stats.Name = "Label_Stats"
        Me.Label_Stats.Size = New System.Drawing.Size(254, 20)
        Me.Label_Stats.TabIndex = 860
        Me.Label_Stats.Text = "Statistics For The Current Run"
        Me.Label_Stats.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '''
        ''' Set_Sample_Time_201a
        ''' 
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightCyan
        Me.ClientSize = New System.Drawing.Size(666, 510)
        Me.Controls.Add(Me.Panel_Main)
        Me.Controls.Add(Me.Panel_Sample_Time)
        Me.Controls.Add(Me.Label_Stats)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Set_Sample_Time_201a"
        Me.Text = "Set_Sample_Time"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.Panel_Main.ResumeLayout(False)
        Me.Panel_Main.PerformLayout()
        Me.Panel_Sample_Time.ResumeLayout(False)
        Me.Panel_Sample_Time.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
