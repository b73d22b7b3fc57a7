Partial Class Method_1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources.Trverse_Pt_Required4
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(749, 241)
        Me.PictureBox6.TabIndex = 742
        Me.PictureBox6.TabStop = False
        '
        'Panel_Test_Para
        '
        Me.Panel_Test_Para.BackColor = System.Drawing.Color.Honeydew
        Me.Panel_Test_Para.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Test_Para.Controls.Add(Me.Label_Many_pts_Warning)
        Me.Panel_Test_Para.Controls.Add(Me.Panel_Interval_alert)
        Me.Panel_Test_Para.Controls.Add(Me.Panel_Test_Duration)
        Me.Panel_Test_Para.Controls.Add(Me.TextBox_Change_Pt_Notification)
        Me.Panel_Test_Para.Controls.Add(Me.Label_Pts_Required_)
        Me.Panel_Test_Para.Controls.Add(Me.Label84)
        Me.Panel_Test_Para.Controls.Add(Me.Label_Pts_Required)
        Me.Panel_Test_Para.Controls.Add(Me.Panel_Override)
        Me.Panel_Test_Para.Controls.Add(Me.Panel_Test_Para2)
        Me.Panel_Test_Para.Controls.Add(Me.Label44)
        Me.Panel_Test_Para.Controls.Add(Me.Label_TP_Used)
        Me.Panel_Test_Para.Controls.Add(Me.Label83)
        Me.Panel_Test_Para.Controls.Add(Me.Label82)
        Me.Panel_Test_Para.Controls.Add(Me.Label56)
        Me.Panel_Test_Para.Controls.Add(Me.Label50)
        Me.Panel_Test_Para.Controls.Add(Me.Label47)
        Me.Panel_Test_Para.Controls.Add(Me.ComboBox_Ports)
        Me.Panel_Test_Para.Controls.Add(Me.Label_Ports2)
        Me.Panel_Test_Para.Controls.Add(Me.ComboBox_Points)
        Me.Panel_Test_Para.Controls.Add(Me.Label_Points2)
        Me.Panel_Test_Para.Location = New System.Drawing.Point(78, 571)
        Me.Panel_Test_Para.Name = "Panel_Test_Para"
        Me.Panel_Test_Para.Size = New System.Drawing.Size(455, 405)
        Me.Panel_Test_Para.TabIndex = 763
        '
        'Label_Many_pts_Warning
        '
        Me.Label_Many_pts_Warning.BackColor = System.Drawing.Color.Yellow
        Me.Label_Many_pts_Warning.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Many_pts_Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Many_pts_Warning.Location = New System.Drawing.Point(174, 51)
        Me.Label_Many_pts_Warning.Name = "Label_Many_pts_Warning"
        Me.Label_Many_pts_Warning.Size = New System.Drawing.Size(83, 79)
        Me.Label_Many_pts_Warning.TabIndex = 809
        Me.Label_Many_pts_Warning.Text = "WARNING: More than 24 Traverse Points"
        Me.Label_Many_pts_Warning.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Many_pts_Warning.Visible = False
        '
        'Panel_Interval_alert
        '
        Me.Panel_Interval_alert.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel_Interval_alert.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Interval_alert.Controls.Add(Me.Label_Seconds_Duration_Alert)
        Me.Panel_Interval_alert.ForeColor = System.Drawing.Color.Red
        Me.Panel_Interval_alert.Location = New System.Drawing.Point(53, 350)
        Me.Panel_Interval_alert.Name = "Panel_Interval_alert"
        Me.Panel_Interval_alert.Size = New System.Drawing.Size(375, 49)
        Me.Panel_Interval_alert.TabIndex = 797
        Me.Panel_Interval_alert.Visible = False
        '
        'Label_Seconds_Duration_Alert
        '
        Me.Label_Seconds_Duration_Alert.BackColor = System.Drawing.Color.Transparent
        Me.Label_Seconds_Duration_Alert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Seconds_Duration_Alert.Location = New System.Drawing.Point(6, 7)
        Me.Label_Seconds_Duration_Alert.Name = "Label_Seconds_Duration_Alert"
        Me.Label_Seconds_Duration_Alert.Size = New System.Drawing.Size(362, 37)
        Me.Label_Seconds_Duration_Alert.TabIndex = 686
        Me.Label_Seconds_Duration_Alert.Text = "The test duration must be such that the time at each traverse point must ends in " & _
            "00 or 30 seconds intervals."
        '
        'Panel_Test_Duration
        '
        Me.Panel_Test_Duration.BackColor = System.Drawing.Color.White
        Me.Panel_Test_Duration.Controls.Add(Me.Label5)
        Me.Panel_Test_Duration.Controls.Add(Me.RadioButton_Duration_Point)
        Me.Panel_Test_Duration.Controls.Add(Me.RadioButton_Duration_Test)
        Me.Panel_Test_Duration.Controls.Add(Me.Panel_Time_Test)
        Me.Panel_Test_Duration.Controls.Add(Me.Panel_Time_Point)
        Me.Panel_Test_Duration.Location = New System.Drawing.Point(13, 254)
        Me.Panel_Test_Duration.Name = "Panel_Test_Duration"
        Me.Panel_Test_Duration.Size = New System.Drawing.Size(428, 111)
        Me.Panel_Test_Duration.TabIndex = 797
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(157, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 20)
        Me.Label5.TabIndex = 800
        Me.Label5.Text = "Test Duration"
        '
        'RadioButton_Duration_Point
        '
        Me.RadioButton_Duration_Point.AutoSize = True
        Me.RadioButton_Duration_Point.Checked = True
        Me.RadioButton_Duration_Point.Location = New System.Drawing.Point(25, 78)
        Me.RadioButton_Duration_Point.Name = "RadioButton_Duration_Point"
        Me.RadioButton_Duration_Point.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Duration_Point.TabIndex = 798
        Me.RadioButton_Duration_Point.TabStop = True
        Me.RadioButton_Duration_Point.UseVisualStyleBackColor = True
        '
        'RadioButton_Duration_Test
        '
        Me.RadioButton_Duration_Test.AutoSize = True
        Me.RadioButton_Duration_Test.Location = New System.Drawing.Point(25, 36)
        Me.RadioButton_Duration_Test.Name = "RadioButton_Duration_Test"
        Me.RadioButton_Duration_Test.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Duration_Test.TabIndex = 799
        Me.RadioButton_Duration_Test.UseVisualStyleBackColor = True
        '
        'Panel_Time_Test
        '
        Me.Panel_Time_Test.Controls.Add(Me.TextBox_Test_Duration_Hrs)
        Me.Panel_Time_Test.Controls.Add(Me.Label12)
        Me.Panel_Time_Test.Controls.Add(Me.Label6)
        Me.Panel_Time_Test.Controls.Add(Me.TextBox_Test_Duration_Minutes)
        Me.Panel_Time_Test.Controls.Add(Me.Label14)
        Me.Panel_Time_Test.Enabled = False
        Me.Panel_Time_Test.Location = New System.Drawing.Point(40, 26)
        Me.Panel_Time_Test.Name = "Panel_Time_Test"
        Me.Panel_Time_Test.Size = New System.Drawing.Size(375, 34)
        Me.Panel_Time_Test.TabIndex = 797
        '
        'TextBox_Test_Duration_Hrs
        '
        Me.TextBox_Test_Duration_Hrs.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Test_Duration_Hrs.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Duration_Hrs.Location = New System.Drawing.Point(123, 4)
        Me.TextBox_Test_Duration_Hrs.Name = "TextBox_Test_Duration_Hrs"
        Me.TextBox_Test_Duration_Hrs.Size = New System.Drawing.Size(66, 26)
        Me.TextBox_Test_Duration_Hrs.TabIndex = 797
        Me.TextBox_Test_Duration_Hrs.Text = "1"
        Me.TextBox_Test_Duration_Hrs.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(191, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(46, 17)
        Me.Label12.TabIndex = 800
        Me.Label12.Text = "Hours"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(301, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 796
        Me.Label6.Text = "Minutes"
        '
        'TextBox_Test_Duration_Minutes
        '
        Me.TextBox_Test_Duration_Minutes.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Test_Duration_Minutes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test_Duration_Minutes.Location = New System.Drawing.Point(250, 4)
        Me.TextBox_Test_Duration_Minutes.Name = "TextBox_Test_Duration_Minutes"
        Me.TextBox_Test_Duration_Minutes.Size = New System.Drawing.Size(47, 26)
        Me.TextBox_Test_Duration_Minutes.TabIndex = 799
        Me.TextBox_Test_Duration_Minutes.Text = "0"
        Me.TextBox_Test_Duration_Minutes.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(3, 8)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 18)
        Me.Label14.TabIndex = 796
        Me.Label14.Text = "Entire Test"
        '
        'Panel_Time_Point
        '
        Me.Panel_Time_Point.Controls.Add(Me.Label3)
        Me.Panel_Time_Point.Controls.Add(Me.Label4)
        Me.Panel_Time_Point.Controls.Add(Me.Label40)
        Me.Panel_Time_Point.Controls.Add(Me.TextBox_Sample_Duration_Sec)
        Me.Panel_Time_Point.Controls.Add(Me.TextBox_Sample_Duration_Min)
        Me.Panel_Time_Point.Location = New System.Drawing.Point(40, 69)
        Me.Panel_Time_Point.Name = "Panel_Time_Point"
        Me.Panel_Time_Point.Size = New System.Drawing.Size(375, 34)
        Me.Panel_Time_Point.TabIndex = 796
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(191, 10)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(57, 17)
        Me.Label3.TabIndex = 793
        Me.Label3.Text = "Minutes"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(302, 10)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(63, 17)
        Me.Label4.TabIndex = 794
        Me.Label4.Text = "Seconds"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(5, 8)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(110, 18)
        Me.Label40.TabIndex = 685
        Me.Label40.Text = "At Each Point"
        '
        'TextBox_Sample_Duration_Sec
        '
        Me.TextBox_Sample_Duration_Sec.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Sample_Duration_Sec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Sample_Duration_Sec.Location = New System.Drawing.Point(250, 4)
        Me.TextBox_Sample_Duration_Sec.Name = "TextBox_Sample_Duration_Sec"
        Me.TextBox_Sample_Duration_Sec.Size = New System.Drawing.Size(48, 26)
        Me.TextBox_Sample_Duration_Sec.TabIndex = 792
        Me.TextBox_Sample_Duration_Sec.Text = "60"
        Me.TextBox_Sample_Duration_Sec.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Sample_Duration_Sec.Visible = False
        '
        'TextBox_Sample_Duration_Min
        '
        Me.TextBox_Sample_Duration_Min.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox_Sample_Duration_Min.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Sample_Duration_Min.Location = New System.Drawing.Point(122, 4)
        Me.TextBox_Sample_Duration_Min.Name = "TextBox_Sample_Duration_Min"
        Me.TextBox_Sample_Duration_Min.Size = New System.Drawing.Size(66, 26)
        Me.TextBox_Sample_Duration_Min.TabIndex = 4
        Me.TextBox_Sample_Duration_Min.Text = "1"
        Me.TextBox_Sample_Duration_Min.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Sample_Duration_Min.Visible = False
        '
        'TextBox_Change_Pt_Notification
        '
        Me.TextBox_Change_Pt_Notification.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_Change_Pt_Notification.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Change_Pt_Notification.Location = New System.Drawing.Point(352, 371)
        Me.TextBox_Change_Pt_Notification.Name = "TextBox_Change_Pt_Notification"
        Me.TextBox_Change_Pt_Notification.Size = New System.Drawing.Size(40, 26)
        Me.TextBox_Change_Pt_Notification.TabIndex = 692
        Me.TextBox_Change_Pt_Notification.Text = "15"
        Me.TextBox_Change_Pt_Notification.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox_Change_Pt_Notification.Visible = False
        '
        'Label_Pts_Required_
        '
        Me.Label_Pts_Required_.BackColor = System.Drawing.Color.Tan
        Me.Label_Pts_Required_.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pts_Required_.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pts_Required_.Location = New System.Drawing.Point(198, 169)
        Me.Label_Pts_Required_.Name = "Label_Pts_Required_"
        Me.Label_Pts_Required_.Size = New System.Drawing.Size(38, 26)
        Me.Label_Pts_Required_.TabIndex = 791
        Me.Label_Pts_Required_.Text = "21"
        Me.Label_Pts_Required_.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label84.Location = New System.Drawing.Point(393, 375)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(63, 17)
        Me.Label84.TabIndex = 696
        Me.Label84.Text = "Seconds"
        '
        'Label_Pts_Required
        '
        Me.Label_Pts_Required.BackColor = System.Drawing.Color.Tan
        Me.Label_Pts_Required.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Pts_Required.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pts_Required.Location = New System.Drawing.Point(16, 169)
        Me.Label_Pts_Required.Name = "Label_Pts_Required"
        Me.Label_Pts_Required.Size = New System.Drawing.Size(220, 26)
        Me.Label_Pts_Required.TabIndex = 771
        Me.Label_Pts_Required.Text = "Min. Points Required:"
        Me.Label_Pts_Required.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_Override
        '
        Me.Panel_Override.Controls.Add(Me.RadioButton_YES)
        Me.Panel_Override.Controls.Add(Me.RadioButton_NO)
        Me.Panel_Override.Controls.Add(Me.Label2)
        Me.Panel_Override.Location = New System.Drawing.Point(5, 193)
        Me.Panel_Override.Name = "Panel_Override"
        Me.Panel_Override.Size = New System.Drawing.Size(247, 47)
        Me.Panel_Override.TabIndex = 790
        '
        'RadioButton_YES
        '
        Me.RadioButton_YES.AutoSize = True
        Me.RadioButton_YES.Location = New System.Drawing.Point(154, 23)
        Me.RadioButton_YES.Name = "RadioButton_YES"
        Me.RadioButton_YES.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton_YES.TabIndex = 787
        Me.RadioButton_YES.Text = "YES"
        Me.RadioButton_YES.UseVisualStyleBackColor = True
        '
        'RadioButton_NO
        '
        Me.RadioButton_NO.AutoSize = True
        Me.RadioButton_NO.Checked = True
        Me.RadioButton_NO.Location = New System.Drawing.Point(109, 23)
        Me.RadioButton_NO.Name = "RadioButton_NO"
        Me.RadioButton_NO.Size = New System.Drawing.Size(41, 17)
        Me.RadioButton_NO.TabIndex = 788
        Me.RadioButton_NO.TabStop = True
        Me.RadioButton_NO.Text = "NO"
        Me.RadioButton_NO.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(210, 34)
        Me.Label2.TabIndex = 789
        Me.Label2.Text = "Override Minimal Sample Points Requirement"
        '
        'Panel_Test_Para2
        '
        Me.Panel_Test_Para2.Controls.Add(Me.Label_Do_not_Pause)
        Me.Panel_Test_Para2.Controls.Add(Me.Label_Point_Pause)
        Me.Panel_Test_Para2.Controls.Add(Me.Label_Port_Pause)
        Me.Panel_Test_Para2.Controls.Add(Me.RadioButton_Point_Pause)
        Me.Panel_Test_Para2.Controls.Add(Me.RadioButton_Do_NOT_Pause)
        Me.Panel_Test_Para2.Controls.Add(Me.RadioButton_Port_Pause)
        Me.Panel_Test_Para2.Enabled = False
        Me.Panel_Test_Para2.Location = New System.Drawing.Point(258, 50)
        Me.Panel_Test_Para2.Name = "Panel_Test_Para2"
        Me.Panel_Test_Para2.Size = New System.Drawing.Size(187, 190)
        Me.Panel_Test_Para2.TabIndex = 786
        '
        'Label_Do_not_Pause
        '
        Me.Label_Do_not_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Do_not_Pause.Location = New System.Drawing.Point(25, 143)
        Me.Label_Do_not_Pause.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Do_not_Pause.Name = "Label_Do_not_Pause"
        Me.Label_Do_not_Pause.Size = New System.Drawing.Size(162, 35)
        Me.Label_Do_not_Pause.TabIndex = 690
        Me.Label_Do_not_Pause.Text = "Do NOT Automatically Pause test."
        '
        'Label_Point_Pause
        '
        Me.Label_Point_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Point_Pause.Location = New System.Drawing.Point(25, 77)
        Me.Label_Point_Pause.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Point_Pause.Name = "Label_Point_Pause"
        Me.Label_Point_Pause.Size = New System.Drawing.Size(149, 53)
        Me.Label_Point_Pause.TabIndex = 687
        Me.Label_Point_Pause.Text = "Automatically Pause test after each sample point."
        '
        'Label_Port_Pause
        '
        Me.Label_Port_Pause.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Port_Pause.Location = New System.Drawing.Point(25, 20)
        Me.Label_Port_Pause.Margin = New System.Windows.Forms.Padding(0)
        Me.Label_Port_Pause.Name = "Label_Port_Pause"
        Me.Label_Port_Pause.Size = New System.Drawing.Size(155, 51)
        Me.Label_Port_Pause.TabIndex = 671
        Me.Label_Port_Pause.Text = "Automatically Pause test before moving to a new Port location."
        '
        'RadioButton_Point_Pause
        '
        Me.RadioButton_Point_Pause.AutoSize = True
        Me.RadioButton_Point_Pause.Location = New System.Drawing.Point(8, 78)
        Me.RadioButton_Point_Pause.Name = "RadioButton_Point_Pause"
        Me.RadioButton_Point_Pause.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Point_Pause.TabIndex = 688
        Me.RadioButton_Point_Pause.UseVisualStyleBackColor = True
        '
        'RadioButton_Do_NOT_Pause
        '
        Me.RadioButton_Do_NOT_Pause.AutoSize = True
        Me.RadioButton_Do_NOT_Pause.Location = New System.Drawing.Point(8, 144)
        Me.RadioButton_Do_NOT_Pause.Name = "RadioButton_Do_NOT_Pause"
        Me.RadioButton_Do_NOT_Pause.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Do_NOT_Pause.TabIndex = 691
        Me.RadioButton_Do_NOT_Pause.UseVisualStyleBackColor = True
        '
        'RadioButton_Port_Pause
        '
        Me.RadioButton_Port_Pause.AutoSize = True
        Me.RadioButton_Port_Pause.Checked = True
        Me.RadioButton_Port_Pause.Location = New System.Drawing.Point(8, 21)
        Me.RadioButton_Port_Pause.Name = "RadioButton_Port_Pause"
        Me.RadioButton_Port_Pause.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_Port_Pause.TabIndex = 689
        Me.RadioButton_Port_Pause.TabStop = True
        Me.RadioButton_Port_Pause.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(2, 377)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(364, 29)
        Me.Label44.TabIndex = 694
        Me.Label44.Text = "Time to notify you before the end of sample point."
        '
        'Label_TP_Used
        '
        Me.Label_TP_Used.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_TP_Used.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TP_Used.Location = New System.Drawing.Point(198, 130)
        Me.Label_TP_Used.Name = "Label_TP_Used"
        Me.Label_TP_Used.Size = New System.Drawing.Size(38, 28)
        Me.Label_TP_Used.TabIndex = 769
        Me.Label_TP_Used.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label83.Location = New System.Drawing.Point(160, 134)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(18, 20)
        Me.Label83.TabIndex = 768
        Me.Label83.Text = "="
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(176, 65)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(78, 67)
        Me.Label82.TabIndex = 767
        Me.Label82.Text = "Traverse Points Used"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(74, 134)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(17, 17)
        Me.Label56.TabIndex = 766
        Me.Label56.Text = "X"
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Blue
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(0, -2)
        Me.Label50.Margin = New System.Windows.Forms.Padding(0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(454, 45)
        Me.Label50.TabIndex = 764
        Me.Label50.Text = "Test Parameters"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Purple
        Me.Label47.Location = New System.Drawing.Point(86, 104)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(80, 22)
        Me.Label47.TabIndex = 700
        Me.Label47.Text = "(per Port)"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ComboBox_Ports
        '
        Me.ComboBox_Ports.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox_Ports.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Ports.ForeColor = System.Drawing.Color.Blue
        Me.ComboBox_Ports.FormattingEnabled = True
        Me.ComboBox_Ports.Items.AddRange(New Object() {"2", "4"})
        Me.ComboBox_Ports.Location = New System.Drawing.Point(16, 130)
        Me.ComboBox_Ports.Name = "ComboBox_Ports"
        Me.ComboBox_Ports.Size = New System.Drawing.Size(48, 28)
        Me.ComboBox_Ports.TabIndex = 665
        Me.ComboBox_Ports.Text = "2"
        '
        'Label_Ports2
        '
        Me.Label_Ports2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ports2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Ports2.Location = New System.Drawing.Point(-2, 65)
        Me.Label_Ports2.Name = "Label_Ports2"
        Me.Label_Ports2.Size = New System.Drawing.Size(79, 63)
        Me.Label_Ports2.TabIndex = 666
        Me.Label_Ports2.Text = "Number of Ports Used"
        Me.Label_Ports2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'ComboBox_Points
        '
        Me.ComboBox_Points.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox_Points.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Points.ForeColor = System.Drawing.Color.Purple
        Me.ComboBox_Points.FormattingEnabled = True
        Me.ComboBox_Points.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12"})
        Me.ComboBox_Points.Location = New System.Drawing.Point(98, 130)
        Me.ComboBox_Points.Name = "ComboBox_Points"
        Me.ComboBox_Points.Size = New System.Drawing.Size(48, 28)
        Me.ComboBox_Points.TabIndex = 667
        '
        'Label_Points2
        '
        Me.Label_Points2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Points2.ForeColor = System.Drawing.Color.Purple
        Me.Label_Points2.Location = New System.Drawing.Point(73, 42)
        Me.Label_Points2.Name = "Label_Points2"
        Me.Label_Points2.Size = New System.Drawing.Size(102, 62)
        Me.Label_Points2.TabIndex = 668
        Me.Label_Points2.Text = "Number of Traverse Points"
        Me.Label_Points2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Unit_Type_1
        '
        Me.Label_Unit_Type_1.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label_Unit_Type_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Unit_Type_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Type_1.Location = New System.Drawing.Point(321, 22)
        Me.Label_Unit_Type_1.Name = "Label_Unit_Type_1"
        Me.Label_Unit_Type_1.Size = New System.Drawing.Size(70, 26)
        Me.Label_Unit_Type_1.TabIndex = 719
        Me.Label_Unit_Type_1.Text = "feet"
        Me.Label_Unit_Type_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Disturbances
        '
        Me.Panel_Disturbances.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Disturbances.Controls.Add(Me.Label7)
        Me.Panel_Disturbances.Controls.Add(Me.Label_Alert_Min_Up)
        Me.Panel_Disturbances.Controls.Add(Me.Label8)
        Me.Panel_Disturbances.Controls.Add(Me.Label_Alert_Min_Down)
        Me.Panel_Disturbances.Controls.Add(Me.Label_Dia_Down)
        Me.Panel_Disturbances.Controls.Add(Me.Label_Dia_Up)
        Me.Panel_Disturbances.Controls.Add(Me.TextBox_DN_Dist)
        Me.Panel_Disturbances.Controls.Add(Me.TextBox_UP_Dist)
        Me.Panel_Disturbances.Controls.Add(Me.PictureBox_Disturbance)
        Me.Panel_Disturbances.Location = New System.Drawing.Point(586, 146)
        Me.Panel_Disturbances.Name = "Panel_Disturbances"
        Me.Panel_Disturbances.Size = New System.Drawing.Size(313, 144)
        Me.Panel_Disturbances.TabIndex = 762
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(278, 50)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 5)
        Me.Label7.TabIndex = 794
        '
        'Label_Alert_Min_Up
        '
        Me.Label_Alert_Min_Up.AutoSize = True
        Me.Label_Alert_Min_Up.BackColor = System.Drawing.Color.Red
        Me.Label_Alert_Min_Up.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alert_Min_Up.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Alert_Min_Up.Location = New System.Drawing.Point(16, 109)
        Me.Label_Alert_Min_Up.Name = "Label_Alert_Min_Up"
        Me.Label_Alert_Min_Up.Size = New System.Drawing.Size(234, 16)
        Me.Label_Alert_Min_Up.TabIndex = 786
        Me.Label_Alert_Min_Up.Text = "Below Minimal Diameter distance (2.0)"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Fuchsia
        Me.Label8.Location = New System.Drawing.Point(278, 107)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 5)
        Me.Label8.TabIndex = 795
        '
        'Label_Alert_Min_Down
        '
        Me.Label_Alert_Min_Down.AutoSize = True
        Me.Label_Alert_Min_Down.BackColor = System.Drawing.Color.Red
        Me.Label_Alert_Min_Down.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Alert_Min_Down.ForeColor = System.Drawing.Color.Yellow
        Me.Label_Alert_Min_Down.Location = New System.Drawing.Point(15, 51)
        Me.Label_Alert_Min_Down.Name = "Label_Alert_Min_Down"
        Me.Label_Alert_Min_Down.Size = New System.Drawing.Size(234, 16)
        Me.Label_Alert_Min_Down.TabIndex = 785
        Me.Label_Alert_Min_Down.Text = "Below Minimal Diameter distance (0.5)"
        '
        'Label_Dia_Down
        '
        Me.Label_Dia_Down.BackColor = System.Drawing.Color.Tan
        Me.Label_Dia_Down.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dia_Down.Location = New System.Drawing.Point(241, 60)
        Me.Label_Dia_Down.Name = "Label_Dia_Down"
        Me.Label_Dia_Down.Size = New System.Drawing.Size(70, 27)
        Me.Label_Dia_Down.TabIndex = 777
        Me.Label_Dia_Down.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Dia_Up
        '
        Me.Label_Dia_Up.BackColor = System.Drawing.Color.Tan
        Me.Label_Dia_Up.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dia_Up.Location = New System.Drawing.Point(241, 116)
        Me.Label_Dia_Up.Name = "Label_Dia_Up"
        Me.Label_Dia_Up.Size = New System.Drawing.Size(70, 27)
        Me.Label_Dia_Up.TabIndex = 776
        Me.Label_Dia_Up.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_DN_Dist
        '
        Me.TextBox_DN_Dist.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_DN_Dist.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DN_Dist.Location = New System.Drawing.Point(241, 31)
        Me.TextBox_DN_Dist.Name = "TextBox_DN_Dist"
        Me.TextBox_DN_Dist.Size = New System.Drawing.Size(70, 26)
        Me.TextBox_DN_Dist.TabIndex = 751
        Me.TextBox_DN_Dist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_UP_Dist
        '
        Me.TextBox_UP_Dist.BackColor = System.Drawing.Color.Yellow
        Me.TextBox_UP_Dist.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_UP_Dist.Location = New System.Drawing.Point(241, 87)
        Me.TextBox_UP_Dist.Name = "TextBox_UP_Dist"
        Me.TextBox_UP_Dist.Size = New System.Drawing.Size(70, 26)
        Me.TextBox_UP_Dist.TabIndex = 752
        Me.TextBox_UP_Dist.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox_Disturbance
        '
        Me.PictureBox_Disturbance.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.PictureBox_Disturbance.Enabled = False
        Me.PictureBox_Disturbance.Image = My.Resources.Resources.Disturbance_Cal2
        Me.PictureBox_Disturbance.Location = New System.Drawing.Point(0, 1)
        Me.PictureBox_Disturbance.Name = "PictureBox_Disturbance"
        Me.PictureBox_Disturbance.Size = New System.Drawing.Size(312, 143)
        Me.PictureBox_Disturbance.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox_Disturbance.TabIndex = 749
        Me.PictureBox_Disturbance.TabStop = False
        '
        'Panel_TP_Points
        '
        Me.Panel_TP_Points.BackColor = System.Drawing.Color.Transparent
        Me.Panel_TP_Points.Controls.Add(Me.Panel1)
        Me.Panel_TP_Points.Controls.Add(Me.Label37)
        Me.Panel_TP_Points.Location = New System.Drawing.Point(536, 570)
        Me.Panel_TP_Points.Name = "Panel_TP_Points"
        Me.Panel_TP_Points.Size = New System.Drawing.Size(343, 413)
        Me.Panel_TP_Points.TabIndex = 760
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.LightCyan
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label55)
        Me.Panel1.Controls.Add(Me.Label81)
        Me.Panel1.Controls.Add(Me.Label57)
        Me.Panel1.Controls.Add(Me.Label72)
        Me.Panel1.Controls.Add(Me.Label54)
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label_Unit_Type_3)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.TableLayoutPanel1)
        Me.Panel1.Controls.Add(Me.Label_Port)
        Me.Panel1.Controls.Add(Me.Label_Point)
        Me.Panel1.Location = New System.Drawing.Point(1, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(289, 379)
        Me.Panel1.TabIndex = 664
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label55.Location = New System.Drawing.Point(12, 330)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 15)
        Me.Label55.TabIndex = 788
        Me.Label55.Text = "*2"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label81.Location = New System.Drawing.Point(269, 24)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(22, 14)
        Me.Label81.TabIndex = 786
        Me.Label81.Text = "*2"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label57.Location = New System.Drawing.Point(29, 332)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(198, 43)
        Me.Label57.TabIndex = 769
        Me.Label57.Text = "Distance Including the Nipple Length."
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label72.Location = New System.Drawing.Point(202, 25)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(73, 22)
        Me.Label72.TabIndex = 767
        Me.Label72.Text = "Outside"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Green
        Me.Label54.Location = New System.Drawing.Point(132, 25)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(67, 22)
        Me.Label54.TabIndex = 766
        Me.Label54.Text = "to-Wall"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Black
        Me.Label36.Location = New System.Drawing.Point(-2, 25)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(35, 22)
        Me.Label36.TabIndex = 670
        Me.Label36.Text = "TP"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label_Unit_Type_3
        '
        Me.Label_Unit_Type_3.BackColor = System.Drawing.Color.MediumAquamarine
        Me.Label_Unit_Type_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Unit_Type_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Unit_Type_3.Location = New System.Drawing.Point(235, -1)
        Me.Label_Unit_Type_3.Name = "Label_Unit_Type_3"
        Me.Label_Unit_Type_3.Size = New System.Drawing.Size(53, 20)
        Me.Label_Unit_Type_3.TabIndex = 764
        Me.Label_Unit_Type_3.Text = "meters"
        Me.Label_Unit_Type_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Green
        Me.Label53.Location = New System.Drawing.Point(154, 4)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(84, 22)
        Me.Label53.TabIndex = 764
        Me.Label53.Text = "Distance"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoScroll = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 10
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 5.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 35.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 64.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 81.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N49, 9, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N48, 9, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N47, 9, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N46, 9, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N45, 9, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N44, 9, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N43, 9, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N42, 9, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N41, 9, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N40, 9, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N39, 9, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N38, 9, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N37, 9, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N36, 9, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N35, 9, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N34, 9, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N33, 9, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N32, 9, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N31, 9, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N30, 9, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N29, 9, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N28, 9, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N27, 9, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N26, 9, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N25, 9, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N24, 9, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N23, 9, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N22, 9, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N21, 9, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N20, 9, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N19, 9, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N18, 9, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N17, 9, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N16, 9, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N15, 9, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N14, 9, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N13, 9, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N12, 9, 11)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N11, 9, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N10, 9, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N9, 9, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N8, 9, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N7, 9, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N6, 9, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N5, 9, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N3, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N2, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST_N1, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label_TP11, 1, 10)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST49, 7, 48)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST48, 7, 47)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST47, 7, 46)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST46, 7, 45)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST45, 7, 44)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST44, 7, 43)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST43, 7, 42)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST42, 7, 41)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST41, 7, 40)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST40, 7, 39)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST39, 7, 38)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST38, 7, 37)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST37, 7, 36)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST36, 7, 35)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST35, 7, 34)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST34, 7, 33)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST33, 7, 32)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST32, 7, 31)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST31, 7, 30)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST30, 7, 29)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST29, 7, 28)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST28, 7, 27)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST27, 7, 26)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST26, 7, 25)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST25, 7, 24)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST24, 7, 23)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST23, 7, 22)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST22, 7, 21)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST21, 7, 20)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST20, 7, 19)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST19, 7, 18)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST18, 7, 17)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST17, 7, 16)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST16, 7, 15)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST15, 7, 14)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST14, 7, 13)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST13, 7, 12)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox_DIST12, 7, 11)
    End Sub

End Class
