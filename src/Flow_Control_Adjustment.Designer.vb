<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Flow_Control_Adjustment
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label_Current = New System.Windows.Forms.Label
        Me.TextBox_Set_Val = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button_Set = New System.Windows.Forms.Button
        Me.Label_Range = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button_Exit = New System.Windows.Forms.Button
        Me.CheckBox_Manual = New System.Windows.Forms.CheckBox
        Me.CheckBox_Auto = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.CheckBox_No_Adjustment = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label_Info = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(32, 5)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Current:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(8, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "New Value:"
        '
        'Label_Current
        '
        Me.Label_Current.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Current.Location = New System.Drawing.Point(107, 2)
        Me.Label_Current.Name = "Label_Current"
        Me.Label_Current.Size = New System.Drawing.Size(51, 29)
        Me.Label_Current.TabIndex = 2
        Me.Label_Current.Text = "-99.9"
        Me.Label_Current.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Set_Val
        '
        Me.TextBox_Set_Val.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Set_Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Set_Val.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Set_Val.Location = New System.Drawing.Point(107, 27)
        Me.TextBox_Set_Val.Name = "TextBox_Set_Val"
        Me.TextBox_Set_Val.Size = New System.Drawing.Size(48, 27)
        Me.TextBox_Set_Val.TabIndex = 3
        Me.TextBox_Set_Val.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(154, 3)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 29)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "%"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(154, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 29)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "%"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Set
        '
        Me.Button_Set.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Set.ForeColor = System.Drawing.Color.Black
        Me.Button_Set.Location = New System.Drawing.Point(149, 241)
        Me.Button_Set.Name = "Button_Set"
        Me.Button_Set.Size = New System.Drawing.Size(75, 27)
        Me.Button_Set.TabIndex = 6
        Me.Button_Set.Text = "Set"
        Me.Button_Set.UseVisualStyleBackColor = True
        '
        'Label_Range
        '
        Me.Label_Range.AutoSize = True
        Me.Label_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Range.ForeColor = System.Drawing.Color.Blue
        Me.Label_Range.Location = New System.Drawing.Point(76, 57)
        Me.Label_Range.Name = "Label_Range"
        Me.Label_Range.Size = New System.Drawing.Size(85, 16)
        Me.Label_Range.TabIndex = 7
        Me.Label_Range.Text = "(-49.9 to 49.9)"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'Button_Exit
        '
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.Location = New System.Drawing.Point(235, 241)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(75, 27)
        Me.Button_Exit.TabIndex = 8
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'CheckBox_Manual
        '
        Me.CheckBox_Manual.AutoSize = True
        Me.CheckBox_Manual.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Manual.Location = New System.Drawing.Point(201, 84)
        Me.CheckBox_Manual.Name = "CheckBox_Manual"
        Me.CheckBox_Manual.Size = New System.Drawing.Size(80, 24)
        Me.CheckBox_Manual.TabIndex = 9
        Me.CheckBox_Manual.Text = "Manual"
        Me.CheckBox_Manual.UseVisualStyleBackColor = True
        '
        'CheckBox_Auto
        '
        Me.CheckBox_Auto.AutoSize = True
        Me.CheckBox_Auto.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Auto.Location = New System.Drawing.Point(23, 84)
        Me.CheckBox_Auto.Name = "CheckBox_Auto"
        Me.CheckBox_Auto.Size = New System.Drawing.Size(133, 24)
        Me.CheckBox_Auto.TabIndex = 10
        Me.CheckBox_Auto.Text = "Auto Isokinetic"
        Me.CheckBox_Auto.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(53, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(215, 24)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Flow Control Adjustment"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox_Set_Val)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label_Current)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label_Range)
        Me.Panel1.Location = New System.Drawing.Point(59, 136)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(208, 80)
        Me.Panel1.TabIndex = 12
        '
        'CheckBox_No_Adjustment
        '
        Me.CheckBox_No_Adjustment.AutoSize = True
        Me.CheckBox_No_Adjustment.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_No_Adjustment.Location = New System.Drawing.Point(23, 42)
        Me.CheckBox_No_Adjustment.Name = "CheckBox_No_Adjustment"
        Me.CheckBox_No_Adjustment.Size = New System.Drawing.Size(133, 24)
        Me.CheckBox_No_Adjustment.TabIndex = 13
        Me.CheckBox_No_Adjustment.Text = "No Adjustment"
        Me.CheckBox_No_Adjustment.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(58, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(200, 1)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Label7"
        '
        'Label_Info
        '
        Me.Label_Info.AutoSize = True
        Me.Label_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Info.ForeColor = System.Drawing.Color.Blue
        Me.Label_Info.Location = New System.Drawing.Point(72, 118)
        Me.Label_Info.Name = "Label_Info"
        Me.Label_Info.Size = New System.Drawing.Size(178, 16)
        Me.Label_Info.TabIndex = 15
        Me.Label_Info.Text = "Apply % change to the target"
        '
        'Flow_Control_Adjustment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(323, 281)
        Me.Controls.Add(Me.Label_Info)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CheckBox_No_Adjustment)
        Me.Controls.Add(Me.Button_Set)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox_Auto)
        Me.Controls.Add(Me.CheckBox_Manual)
        Me.Controls.Add(Me.Button_Exit)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Flow_Control_Adjustment"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_Current As System.Windows.Forms.Label
    Friend WithEvents TextBox_Set_Val As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_Set As System.Windows.Forms.Button
    Friend WithEvents Label_Range As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Manual As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_Auto As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents CheckBox_No_Adjustment As System.Windows.Forms.CheckBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_Info As System.Windows.Forms.Label
End Class
