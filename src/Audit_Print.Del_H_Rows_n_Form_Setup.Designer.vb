Partial Class Audit_Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        '
        'TextBox_Del_H_Ref1
        '
        Me.TextBox_Del_H_Ref1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max1
        '
        Me.Label_Del_H_Max1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max1.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max1.Location = New System.Drawing.Point(157, 5)
        Me.Label_Del_H_Max1.Name = "Label_Del_H_Max1"
        Me.Label_Del_H_Max1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max1.TabIndex = 991
        Me.Label_Del_H_Max1.Text = " "
        Me.Label_Del_H_Max1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con1
        '
        Me.Label_Del_H_Con1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con1.Location = New System.Drawing.Point(225, 5)
        Me.Label_Del_H_Con1.Name = "Label_Del_H_Con1"
        Me.Label_Del_H_Con1.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con1.TabIndex = 988
        Me.Label_Del_H_Con1.Text = " "
        '
        'Label_Del_H_Result1
        '
        Me.Label_Del_H_Result1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result1.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result1.Location = New System.Drawing.Point(350, 7)
        Me.Label_Del_H_Result1.Name = "Label_Del_H_Result1"
        Me.Label_Del_H_Result1.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result1.TabIndex = 989
        Me.Label_Del_H_Result1.Text = "      -"
        '
        'TextBox_Del_H_Var_Max
        '
        Me.TextBox_Del_H_Var_Max.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Var_Max.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Var_Max.Location = New System.Drawing.Point(313, 1)
        Me.TextBox_Del_H_Var_Max.Name = "TextBox_Del_H_Var_Max"
        Me.TextBox_Del_H_Var_Max.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_H_Var_Max.TabIndex = 1009
        Me.TextBox_Del_H_Var_Max.Text = "0.150"
        Me.TextBox_Del_H_Var_Max.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Delta_H_Unit2
        '
        Me.Label_Delta_H_Unit2.AutoSize = True
        Me.Label_Delta_H_Unit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Unit2.ForeColor = System.Drawing.Color.Black
        Me.Label_Delta_H_Unit2.Location = New System.Drawing.Point(365, 4)
        Me.Label_Delta_H_Unit2.Name = "Label_Delta_H_Unit2"
        Me.Label_Delta_H_Unit2.Size = New System.Drawing.Size(52, 15)
        Me.Label_Delta_H_Unit2.TabIndex = 1015
        Me.Label_Delta_H_Unit2.Text = "in-H2O"
        Me.Label_Delta_H_Unit2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(168, 4)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(142, 17)
        Me.Label28.TabIndex = 1014
        Me.Label28.Text = "Maximum Variation: ±"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_Del_H_Row4
        '
        Me.Panel_Del_H_Row4.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_H_Row4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Min4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.TextBox_Del_H_Ref4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Max4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Con4)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label44)
        Me.Panel_Del_H_Row4.Controls.Add(Me.Label_Del_H_Result4)
        Me.Panel_Del_H_Row4.Location = New System.Drawing.Point(6, 109)
        Me.Panel_Del_H_Row4.Name = "Panel_Del_H_Row4"
        Me.Panel_Del_H_Row4.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_H_Row4.TabIndex = 1013
        '
        'Label_Del_H_Min4
        '
        Me.Label_Del_H_Min4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min4.Location = New System.Drawing.Point(291, 5)
        Me.Label_Del_H_Min4.Name = "Label_Del_H_Min4"
        Me.Label_Del_H_Min4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min4.TabIndex = 992
        Me.Label_Del_H_Min4.Text = " "
        Me.Label_Del_H_Min4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref4
        '
        Me.TextBox_Del_H_Ref4.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref4.Enabled = False
        Me.TextBox_Del_H_Ref4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref4.Location = New System.Drawing.Point(98, 2)
        Me.TextBox_Del_H_Ref4.Name = "TextBox_Del_H_Ref4"
        Me.TextBox_Del_H_Ref4.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref4.TabIndex = 986
        Me.TextBox_Del_H_Ref4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max4
        '
        Me.Label_Del_H_Max4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max4.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max4.Location = New System.Drawing.Point(157, 5)
        Me.Label_Del_H_Max4.Name = "Label_Del_H_Max4"
        Me.Label_Del_H_Max4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max4.TabIndex = 991
        Me.Label_Del_H_Max4.Text = " "
        Me.Label_Del_H_Max4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con4
        '
        Me.Label_Del_H_Con4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con4.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con4.Location = New System.Drawing.Point(225, 5)
        Me.Label_Del_H_Con4.Name = "Label_Del_H_Con4"
        Me.Label_Del_H_Con4.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con4.TabIndex = 988
        Me.Label_Del_H_Con4.Text = " "
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Teal
        Me.Label44.Location = New System.Drawing.Point(20, 5)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(55, 17)
        Me.Label44.TabIndex = 990
        Me.Label44.Text = "(+) Hi-"
        '
        'Label_Del_H_Result4
        '
        Me.Label_Del_H_Result4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result4.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result4.Location = New System.Drawing.Point(350, 7)
        Me.Label_Del_H_Result4.Name = "Label_Del_H_Result4"
        Me.Label_Del_H_Result4.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result4.TabIndex = 989
        Me.Label_Del_H_Result4.Text = "      -"
        '
        'Panel_Del_H_Row3
        '
        Me.Panel_Del_H_Row3.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_H_Row3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Min3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.TextBox_Del_H_Ref3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Max3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Con3)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label50)
        Me.Panel_Del_H_Row3.Controls.Add(Me.Label_Del_H_Result3)
        Me.Panel_Del_H_Row3.Location = New System.Drawing.Point(6, 82)
        Me.Panel_Del_H_Row3.Name = "Panel_Del_H_Row3"
        Me.Panel_Del_H_Row3.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_H_Row3.TabIndex = 1012
        '
        'Label_Del_H_Min3
        '
        Me.Label_Del_H_Min3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min3.Location = New System.Drawing.Point(291, 5)
        Me.Label_Del_H_Min3.Name = "Label_Del_H_Min3"
        Me.Label_Del_H_Min3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min3.TabIndex = 992
        Me.Label_Del_H_Min3.Text = " "
        Me.Label_Del_H_Min3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref3
        '
        Me.TextBox_Del_H_Ref3.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref3.Enabled = False
        Me.TextBox_Del_H_Ref3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref3.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref3.Location = New System.Drawing.Point(98, 2)
        Me.TextBox_Del_H_Ref3.Name = "TextBox_Del_H_Ref3"
        Me.TextBox_Del_H_Ref3.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref3.TabIndex = 986
        Me.TextBox_Del_H_Ref3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max3
        '
        Me.Label_Del_H_Max3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max3.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max3.Location = New System.Drawing.Point(157, 5)
        Me.Label_Del_H_Max3.Name = "Label_Del_H_Max3"
        Me.Label_Del_H_Max3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max3.TabIndex = 991
        Me.Label_Del_H_Max3.Text = " "
        Me.Label_Del_H_Max3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con3
        '
        Me.Label_Del_H_Con3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con3.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con3.Location = New System.Drawing.Point(225, 5)
        Me.Label_Del_H_Con3.Name = "Label_Del_H_Con3"
        Me.Label_Del_H_Con3.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con3.TabIndex = 988
        Me.Label_Del_H_Con3.Text = " "
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Teal
        Me.Label50.Location = New System.Drawing.Point(20, 5)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(65, 17)
        Me.Label50.TabIndex = 990
        Me.Label50.Text = "(+) Mid-"
        '
        'Label_Del_H_Result3
        '
        Me.Label_Del_H_Result3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result3.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result3.Location = New System.Drawing.Point(350, 7)
        Me.Label_Del_H_Result3.Name = "Label_Del_H_Result3"
        Me.Label_Del_H_Result3.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result3.TabIndex = 989
        Me.Label_Del_H_Result3.Text = "      -"
        '
        'Panel_Del_H_Row2
        '
        Me.Panel_Del_H_Row2.BackColor = System.Drawing.Color.MistyRose
        Me.Panel_Del_H_Row2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Min2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.TextBox_Del_H_Ref2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Max2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Con2)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label56)
        Me.Panel_Del_H_Row2.Controls.Add(Me.Label_Del_H_Result2)
        Me.Panel_Del_H_Row2.Location = New System.Drawing.Point(6, 54)
        Me.Panel_Del_H_Row2.Name = "Panel_Del_H_Row2"
        Me.Panel_Del_H_Row2.Size = New System.Drawing.Size(410, 29)
        Me.Panel_Del_H_Row2.TabIndex = 1011
        '
        'Label_Del_H_Min2
        '
        Me.Label_Del_H_Min2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Min2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Min2.Location = New System.Drawing.Point(291, 5)
        Me.Label_Del_H_Min2.Name = "Label_Del_H_Min2"
        Me.Label_Del_H_Min2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Min2.TabIndex = 992
        Me.Label_Del_H_Min2.Text = " "
        Me.Label_Del_H_Min2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_Ref2
        '
        Me.TextBox_Del_H_Ref2.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_H_Ref2.Enabled = False
        Me.TextBox_Del_H_Ref2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_Ref2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_H_Ref2.Location = New System.Drawing.Point(98, 2)
        Me.TextBox_Del_H_Ref2.Name = "TextBox_Del_H_Ref2"
        Me.TextBox_Del_H_Ref2.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_H_Ref2.TabIndex = 986
        Me.TextBox_Del_H_Ref2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_Max2
        '
        Me.Label_Del_H_Max2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Max2.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_H_Max2.Location = New System.Drawing.Point(157, 5)
        Me.Label_Del_H_Max2.Name = "Label_Del_H_Max2"
        Me.Label_Del_H_Max2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Max2.TabIndex = 991
        Me.Label_Del_H_Max2.Text = " "
        Me.Label_Del_H_Max2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_H_Con2
        '
        Me.Label_Del_H_Con2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Con2.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_H_Con2.Location = New System.Drawing.Point(225, 5)
        Me.Label_Del_H_Con2.Name = "Label_Del_H_Con2"
        Me.Label_Del_H_Con2.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_H_Con2.TabIndex = 988
        Me.Label_Del_H_Con2.Text = " "
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Teal
        Me.Label56.Location = New System.Drawing.Point(20, 5)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(58, 17)
        Me.Label56.TabIndex = 990
        Me.Label56.Text = "(+) Lo-"
        '
        'Label_Del_H_Result2
        '
        Me.Label_Del_H_Result2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Result2.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_H_Result2.Location = New System.Drawing.Point(350, 7)
        Me.Label_Del_H_Result2.Name = "Label_Del_H_Result2"
        Me.Label_Del_H_Result2.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_H_Result2.TabIndex = 989
        Me.Label_Del_H_Result2.Text = "      -"
        '
        'Label_Del_H
        '
        Me.Label_Del_H.AutoSize = True
        Me.Label_Del_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Del_H.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Del_H.Location = New System.Drawing.Point(7, 2)
        Me.Label_Del_H.Name = "Label_Del_H"
        Me.Label_Del_H.Size = New System.Drawing.Size(73, 22)
        Me.Label_Del_H.TabIndex = 141
        Me.Label_Del_H.Text = "Delta-H"
        '
        'Audit_Print
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1232, 962)
        Me.Controls.Add(Me.Panel_Main)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Audit_Print"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "Audit_Print_Test"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel_Main.ResumeLayout(False)
        Me.Panel_Main.PerformLayout()
        Me.Panel_Audit.ResumeLayout(False)
        Me.Panel_Audit.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel166.ResumeLayout(False)
        Me.Panel166.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.Panel18.PerformLayout()
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.Panel20.PerformLayout()
        Me.Panel_DGM_B.ResumeLayout(False)
        Me.Panel_DGM_B.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.PictureBox_DGM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.PictureBox_Vac, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Vac_Row1.ResumeLayout(False)
        Me.Panel_Vac_Row1.PerformLayout()
        Me.Panel_Vac_Row2.ResumeLayout(False)
        Me.Panel_Vac_Row2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_Baro_Row.ResumeLayout(False)
        Me.Panel_Baro_Row.PerformLayout()
        CType(Me.PictureBox_Baro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel_TC.ResumeLayout(False)
        Me.Panel_TC.PerformLayout()
        CType(Me.PictureBox_TC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_TC_2_Row1.ResumeLayout(False)
        Me.Panel_TC_2_Row1.PerformLayout()
        Me.Panel_TC_1_Row1.ResumeLayout(False)
        Me.Panel_TC_1_Row1.PerformLayout()
        Me.Panel_TC_2_Row8.ResumeLayout(False)
        Me.Panel_TC_2_Row8.PerformLayout()
        Me.Panel_TC_2_Row7.ResumeLayout(False)
        Me.Panel_TC_2_Row7.PerformLayout()
        Me.Panel_TC_2_Row6.ResumeLayout(False)
        Me.Panel_TC_2_Row6.PerformLayout()
        Me.Panel_TC_2_Row5.ResumeLayout(False)
        Me.Panel_TC_2_Row5.PerformLayout()
        Me.Panel_TC_2_Row4.ResumeLayout(False)
        Me.Panel_TC_2_Row4.PerformLayout()
        Me.Panel_TC_2_Row3.ResumeLayout(False)
        Me.Panel_TC_2_Row3.PerformLayout()
        Me.Panel_TC_2_Row2.ResumeLayout(False)
        Me.Panel_TC_2_Row2.PerformLayout()
        Me.Panel_TC_1_Row8.ResumeLayout(False)
        Me.Panel_TC_1_Row8.PerformLayout()
        Me.Panel_TC_1_Row7.ResumeLayout(False)
        Me.Panel_TC_1_Row7.PerformLayout()
        Me.Panel_TC_1_Row6.ResumeLayout(False)
        Me.Panel_TC_1_Row6.PerformLayout()
        Me.Panel_TC_1_Row5.ResumeLayout(False)
        Me.Panel_TC_1_Row5.PerformLayout()
        Me.Panel_TC_1_Row4.ResumeLayout(False)
        Me.Panel_TC_1_Row4.PerformLayout()
        Me.Panel_TC_1_Row3.ResumeLayout(False)
        Me.Panel_TC_1_Row3.PerformLayout()
        Me.Panel_TC_1_Row2.ResumeLayout(False)
        Me.Panel_TC_1_Row2.PerformLayout()
        Me.Panel_Del_P.ResumeLayout(False)
        Me.Panel_Del_P.PerformLayout()
        Me.Panel_Del_P_Row1.ResumeLayout(False)
        Me.Panel_Del_P_Row1.PerformLayout()
        CType(Me.PictureBox_Del_P, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Del_P_Row7.ResumeLayout(False)
        Me.Panel_Del_P_Row7.PerformLayout()
        Me.Panel_Del_P_Row6.ResumeLayout(False)
        Me.Panel_Del_P_Row6.PerformLayout()
        Me.Panel_Del_P_Row5.ResumeLayout(False)
        Me.Panel_Del_P_Row5.PerformLayout()
        Me.Panel_Del_P_Row4.ResumeLayout(False)
        Me.Panel_Del_P_Row4.PerformLayout()
        Me.Panel_Del_P_Row3.ResumeLayout(False)
        Me.Panel_Del_P_Row3.PerformLayout()
        Me.Panel_Del_P_Row2.ResumeLayout(False)
        Me.Panel_Del_P_Row2.PerformLayout()
        Me.Panel_Del_H.ResumeLayout(False)
        Me.Panel_Del_H.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        CType(Me.PictureBox_Del_H, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_Del_H_Row1.ResumeLayout(False)
        Me.Panel_Del_H_Row1.PerformLayout()
        Me.Panel_Del_H_Row4.ResumeLayout(False)
        Me.Panel_Del_H_Row4.PerformLayout()
        Me.Panel_Del_H_Row3.ResumeLayout(False)
        Me.Panel_Del_H_Row3.PerformLayout()
        Me.Panel_Del_H_Row2.ResumeLayout(False)
        Me.Panel_Del_H_Row2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
