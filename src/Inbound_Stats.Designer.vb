<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Inbound_Stats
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
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label_Count_Normal = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_12 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_11 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_10 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_9 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_8 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_7 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_6 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_5 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_4 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_3 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_2 = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_1 = New System.Windows.Forms.Label
        Me.Button_End = New System.Windows.Forms.Button
        Me.Label_Err_Count = New System.Windows.Forms.Label
        Me.Label_Comm_Debug_13 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 333
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(59, 233)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 13)
        Me.Label2.TabIndex = 616
        Me.Label2.Text = "Count-Noarmal_Stream_CS_Good"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(74, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 13)
        Me.Label3.TabIndex = 615
        Me.Label3.Text = "Count-Normal_Stream_CS_Fail"
        '
        'Label_Count_Normal
        '
        Me.Label_Count_Normal.AutoSize = True
        Me.Label_Count_Normal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Count_Normal.Location = New System.Drawing.Point(116, 194)
        Me.Label_Count_Normal.Name = "Label_Count_Normal"
        Me.Label_Count_Normal.Size = New System.Drawing.Size(110, 13)
        Me.Label_Count_Normal.TabIndex = 614
        Me.Label_Count_Normal.Text = "Count-Normal_Stream"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(33, 175)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 13)
        Me.Label5.TabIndex = 613
        Me.Label5.Text = "Count-No_s_BLOCK_PC_END_Marker"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(112, 153)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 13)
        Me.Label6.TabIndex = 612
        Me.Label6.Text = "Count-Excpt_4_Above"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(63, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(162, 13)
        Me.Label7.TabIndex = 611
        Me.Label7.Text = "Count-Take_Portion_of_Inbound"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(80, 114)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(146, 13)
        Me.Label8.TabIndex = 610
        Me.Label8.Text = "Count-s_BLOCK_PC_START"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(124, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 13)
        Me.Label9.TabIndex = 609
        Me.Label9.Text = "Count-No_Start-End"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(139, 75)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 608
        Me.Label10.Text = "Count-Normal-blk"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(146, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 607
        Me.Label11.Text = "Count-Large-blk"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(156, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 606
        Me.Label12.Text = "len(sInbound)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(98, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(129, 13)
        Me.Label13.TabIndex = 605
        Me.Label13.Text = "len(moComm.GetInbound)"
        '
        'Label_Comm_Debug_12
        '
        Me.Label_Comm_Debug_12.AutoSize = True
        Me.Label_Comm_Debug_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_12.Location = New System.Drawing.Point(232, 233)
        Me.Label_Comm_Debug_12.Name = "Label_Comm_Debug_12"
        Me.Label_Comm_Debug_12.Size = New System.Drawing.Size(19, 13)
        Me.Label_Comm_Debug_12.TabIndex = 604
        Me.Label_Comm_Debug_12.Text = "12"
        '
        'Label_Comm_Debug_11
        '
        Me.Label_Comm_Debug_11.AutoSize = True
        Me.Label_Comm_Debug_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_11.Location = New System.Drawing.Point(232, 214)
        Me.Label_Comm_Debug_11.Name = "Label_Comm_Debug_11"
        Me.Label_Comm_Debug_11.Size = New System.Drawing.Size(19, 13)
        Me.Label_Comm_Debug_11.TabIndex = 603
        Me.Label_Comm_Debug_11.Text = "11"
        '
        'Label_Comm_Debug_10
        '
        Me.Label_Comm_Debug_10.AutoSize = True
        Me.Label_Comm_Debug_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_10.Location = New System.Drawing.Point(232, 194)
        Me.Label_Comm_Debug_10.Name = "Label_Comm_Debug_10"
        Me.Label_Comm_Debug_10.Size = New System.Drawing.Size(19, 13)
        Me.Label_Comm_Debug_10.TabIndex = 602
        Me.Label_Comm_Debug_10.Text = "10"
        '
        'Label_Comm_Debug_9
        '
        Me.Label_Comm_Debug_9.AutoSize = True
        Me.Label_Comm_Debug_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_9.Location = New System.Drawing.Point(232, 175)
        Me.Label_Comm_Debug_9.Name = "Label_Comm_Debug_9"
        Me.Label_Comm_Debug_9.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_9.TabIndex = 601
        Me.Label_Comm_Debug_9.Text = "9"
        '
        'Label_Comm_Debug_8
        '
        Me.Label_Comm_Debug_8.AutoSize = True
        Me.Label_Comm_Debug_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_8.Location = New System.Drawing.Point(232, 153)
        Me.Label_Comm_Debug_8.Name = "Label_Comm_Debug_8"
        Me.Label_Comm_Debug_8.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_8.TabIndex = 600
        Me.Label_Comm_Debug_8.Text = "8"
        '
        'Label_Comm_Debug_7
        '
        Me.Label_Comm_Debug_7.AutoSize = True
        Me.Label_Comm_Debug_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_7.Location = New System.Drawing.Point(232, 134)
        Me.Label_Comm_Debug_7.Name = "Label_Comm_Debug_7"
        Me.Label_Comm_Debug_7.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_7.TabIndex = 599
        Me.Label_Comm_Debug_7.Text = "7"
        '
        'Label_Comm_Debug_6
        '
        Me.Label_Comm_Debug_6.AutoSize = True
        Me.Label_Comm_Debug_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_6.Location = New System.Drawing.Point(232, 114)
        Me.Label_Comm_Debug_6.Name = "Label_Comm_Debug_6"
        Me.Label_Comm_Debug_6.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_6.TabIndex = 598
        Me.Label_Comm_Debug_6.Text = "6"
        '
        'Label_Comm_Debug_5
        '
        Me.Label_Comm_Debug_5.AutoSize = True
        Me.Label_Comm_Debug_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_5.Location = New System.Drawing.Point(232, 95)
        Me.Label_Comm_Debug_5.Name = "Label_Comm_Debug_5"
        Me.Label_Comm_Debug_5.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_5.TabIndex = 597
        Me.Label_Comm_Debug_5.Text = "5"
        '
        'Label_Comm_Debug_4
        '
        Me.Label_Comm_Debug_4.AutoSize = True
        Me.Label_Comm_Debug_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_4.Location = New System.Drawing.Point(232, 75)
        Me.Label_Comm_Debug_4.Name = "Label_Comm_Debug_4"
        Me.Label_Comm_Debug_4.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_4.TabIndex = 596
        Me.Label_Comm_Debug_4.Text = "4"
        '
        'Label_Comm_Debug_3
        '
        Me.Label_Comm_Debug_3.AutoSize = True
        Me.Label_Comm_Debug_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_3.Location = New System.Drawing.Point(232, 56)
        Me.Label_Comm_Debug_3.Name = "Label_Comm_Debug_3"
        Me.Label_Comm_Debug_3.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_3.TabIndex = 595
        Me.Label_Comm_Debug_3.Text = "3"
        '
        'Label_Comm_Debug_2
        '
        Me.Label_Comm_Debug_2.AutoSize = True
        Me.Label_Comm_Debug_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_2.Location = New System.Drawing.Point(232, 34)
        Me.Label_Comm_Debug_2.Name = "Label_Comm_Debug_2"
        Me.Label_Comm_Debug_2.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_2.TabIndex = 594
        Me.Label_Comm_Debug_2.Text = "2"
        '
        'Label_Comm_Debug_1
        '
        Me.Label_Comm_Debug_1.AutoSize = True
        Me.Label_Comm_Debug_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_1.Location = New System.Drawing.Point(232, 15)
        Me.Label_Comm_Debug_1.Name = "Label_Comm_Debug_1"
        Me.Label_Comm_Debug_1.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_1.TabIndex = 593
        Me.Label_Comm_Debug_1.Text = "1"
        '
        'Button_End
        '
        Me.Button_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End.Location = New System.Drawing.Point(212, 285)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(60, 25)
        Me.Button_End.TabIndex = 617
        Me.Button_End.Text = "Close"
        Me.Button_End.UseVisualStyleBackColor = True
        '
        'Label_Err_Count
        '
        Me.Label_Err_Count.AutoSize = True
        Me.Label_Err_Count.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Err_Count.Location = New System.Drawing.Point(12, 194)
        Me.Label_Err_Count.Name = "Label_Err_Count"
        Me.Label_Err_Count.Size = New System.Drawing.Size(13, 13)
        Me.Label_Err_Count.TabIndex = 618
        Me.Label_Err_Count.Text = "0"
        '
        'Label_Comm_Debug_13
        '
        Me.Label_Comm_Debug_13.AutoSize = True
        Me.Label_Comm_Debug_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_13.Location = New System.Drawing.Point(232, 256)
        Me.Label_Comm_Debug_13.Name = "Label_Comm_Debug_13"
        Me.Label_Comm_Debug_13.Size = New System.Drawing.Size(19, 13)
        Me.Label_Comm_Debug_13.TabIndex = 619
        Me.Label_Comm_Debug_13.Text = "13"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(98, 256)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 13)
        Me.Label4.TabIndex = 620
        Me.Label4.Text = "len(sSaved - previous str)"
        '
        'Inbound_Stats
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(284, 322)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label_Comm_Debug_13)
        Me.Controls.Add(Me.Label_Err_Count)
        Me.Controls.Add(Me.Button_End)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label_Count_Normal)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label_Comm_Debug_12)
        Me.Controls.Add(Me.Label_Comm_Debug_11)
        Me.Controls.Add(Me.Label_Comm_Debug_10)
        Me.Controls.Add(Me.Label_Comm_Debug_9)
        Me.Controls.Add(Me.Label_Comm_Debug_8)
        Me.Controls.Add(Me.Label_Comm_Debug_7)
        Me.Controls.Add(Me.Label_Comm_Debug_6)
        Me.Controls.Add(Me.Label_Comm_Debug_5)
        Me.Controls.Add(Me.Label_Comm_Debug_4)
        Me.Controls.Add(Me.Label_Comm_Debug_3)
        Me.Controls.Add(Me.Label_Comm_Debug_2)
        Me.Controls.Add(Me.Label_Comm_Debug_1)
        Me.Name = "Inbound_Stats"
        Me.Text = "Inbound_Stats"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label_Count_Normal As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_12 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_11 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_10 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_9 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_8 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_7 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_5 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_1 As System.Windows.Forms.Label
    Friend WithEvents Button_End As System.Windows.Forms.Button
    Friend WithEvents Label_Err_Count As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_13 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
