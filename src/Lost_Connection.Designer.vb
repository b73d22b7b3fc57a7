<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lost_Connection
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_End = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Dots = New System.Windows.Forms.Label()
        Me.PictureBox_Connection = New System.Windows.Forms.PictureBox()
        Me.Label_Comm_Debug_1 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_2 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_4 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_3 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_6 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_5 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_12 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_11 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_10 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_9 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_8 = New System.Windows.Forms.Label()
        Me.Label_Comm_Debug_7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.PictureBox_Connection, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(10, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(263, 50)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Data link failure between the PC and the Console.  PC is trying to reconnect"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_End
        '
        Me.Button_End.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_End.Location = New System.Drawing.Point(129, 59)
        Me.Button_End.Name = "Button_End"
        Me.Button_End.Size = New System.Drawing.Size(101, 25)
        Me.Button_End.TabIndex = 566
        Me.Button_End.Text = "End Program"
        Me.Button_End.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 250
        '
        'Label_Dots
        '
        Me.Label_Dots.AutoSize = True
        Me.Label_Dots.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dots.Location = New System.Drawing.Point(250, 29)
        Me.Label_Dots.Name = "Label_Dots"
        Me.Label_Dots.Size = New System.Drawing.Size(28, 17)
        Me.Label_Dots.TabIndex = 567
        Me.Label_Dots.Text = "...."
        Me.Label_Dots.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox_Connection
        '
        Me.PictureBox_Connection.ErrorImage = Global.WelteTra.My.Resources.Resources.Network_Problem___yellow
        Me.PictureBox_Connection.Image = Global.WelteTra.My.Resources.Resources.Network_Problem___yellow
        Me.PictureBox_Connection.Location = New System.Drawing.Point(70, 53)
        Me.PictureBox_Connection.Name = "PictureBox_Connection"
        Me.PictureBox_Connection.Size = New System.Drawing.Size(40, 32)
        Me.PictureBox_Connection.TabIndex = 565
        Me.PictureBox_Connection.TabStop = False
        '
        'Label_Comm_Debug_1
        '
        Me.Label_Comm_Debug_1.AutoSize = True
        Me.Label_Comm_Debug_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_1.Location = New System.Drawing.Point(221, 96)
        Me.Label_Comm_Debug_1.Name = "Label_Comm_Debug_1"
        Me.Label_Comm_Debug_1.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_1.TabIndex = 568
        Me.Label_Comm_Debug_1.Text = "1"
        '
        'Label_Comm_Debug_2
        '
        Me.Label_Comm_Debug_2.AutoSize = True
        Me.Label_Comm_Debug_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_2.Location = New System.Drawing.Point(221, 115)
        Me.Label_Comm_Debug_2.Name = "Label_Comm_Debug_2"
        Me.Label_Comm_Debug_2.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_2.TabIndex = 569
        Me.Label_Comm_Debug_2.Text = "2"
        '
        'Label_Comm_Debug_4
        '
        Me.Label_Comm_Debug_4.AutoSize = True
        Me.Label_Comm_Debug_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_4.Location = New System.Drawing.Point(221, 156)
        Me.Label_Comm_Debug_4.Name = "Label_Comm_Debug_4"
        Me.Label_Comm_Debug_4.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_4.TabIndex = 571
        Me.Label_Comm_Debug_4.Text = "4"
        '
        'Label_Comm_Debug_3
        '
        Me.Label_Comm_Debug_3.AutoSize = True
        Me.Label_Comm_Debug_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_3.Location = New System.Drawing.Point(221, 137)
        Me.Label_Comm_Debug_3.Name = "Label_Comm_Debug_3"
        Me.Label_Comm_Debug_3.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_3.TabIndex = 570
        Me.Label_Comm_Debug_3.Text = "3"
        '
        'Label_Comm_Debug_6
        '
        Me.Label_Comm_Debug_6.AutoSize = True
        Me.Label_Comm_Debug_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_6.Location = New System.Drawing.Point(221, 195)
        Me.Label_Comm_Debug_6.Name = "Label_Comm_Debug_6"
        Me.Label_Comm_Debug_6.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_6.TabIndex = 573
        Me.Label_Comm_Debug_6.Text = "6"
        '
        'Label_Comm_Debug_5
        '
        Me.Label_Comm_Debug_5.AutoSize = True
        Me.Label_Comm_Debug_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_5.Location = New System.Drawing.Point(221, 176)
        Me.Label_Comm_Debug_5.Name = "Label_Comm_Debug_5"
        Me.Label_Comm_Debug_5.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_5.TabIndex = 572
        Me.Label_Comm_Debug_5.Text = "5"
        '
        'Label_Comm_Debug_12
        '
        Me.Label_Comm_Debug_12.AutoSize = True
        Me.Label_Comm_Debug_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_12.Location = New System.Drawing.Point(221, 314)
        Me.Label_Comm_Debug_12.Name = "Label_Comm_Debug_12"
        Me.Label_Comm_Debug_12.Size = New System.Drawing.Size(19, 13)
        Me.Label_Comm_Debug_12.TabIndex = 579
        Me.Label_Comm_Debug_12.Text = "12"
        '
        'Label_Comm_Debug_11
        '
        Me.Label_Comm_Debug_11.AutoSize = True
        Me.Label_Comm_Debug_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_11.Location = New System.Drawing.Point(221, 295)
        Me.Label_Comm_Debug_11.Name = "Label_Comm_Debug_11"
        Me.Label_Comm_Debug_11.Size = New System.Drawing.Size(19, 13)
        Me.Label_Comm_Debug_11.TabIndex = 578
        Me.Label_Comm_Debug_11.Text = "11"
        '
        'Label_Comm_Debug_10
        '
        Me.Label_Comm_Debug_10.AutoSize = True
        Me.Label_Comm_Debug_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_10.Location = New System.Drawing.Point(221, 275)
        Me.Label_Comm_Debug_10.Name = "Label_Comm_Debug_10"
        Me.Label_Comm_Debug_10.Size = New System.Drawing.Size(19, 13)
        Me.Label_Comm_Debug_10.TabIndex = 577
        Me.Label_Comm_Debug_10.Text = "10"
        '
        'Label_Comm_Debug_9
        '
        Me.Label_Comm_Debug_9.AutoSize = True
        Me.Label_Comm_Debug_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_9.Location = New System.Drawing.Point(221, 256)
        Me.Label_Comm_Debug_9.Name = "Label_Comm_Debug_9"
        Me.Label_Comm_Debug_9.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_9.TabIndex = 576
        Me.Label_Comm_Debug_9.Text = "9"
        '
        'Label_Comm_Debug_8
        '
        Me.Label_Comm_Debug_8.AutoSize = True
        Me.Label_Comm_Debug_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_8.Location = New System.Drawing.Point(221, 234)
        Me.Label_Comm_Debug_8.Name = "Label_Comm_Debug_8"
        Me.Label_Comm_Debug_8.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_8.TabIndex = 575
        Me.Label_Comm_Debug_8.Text = "8"
        '
        'Label_Comm_Debug_7
        '
        Me.Label_Comm_Debug_7.AutoSize = True
        Me.Label_Comm_Debug_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Comm_Debug_7.Location = New System.Drawing.Point(221, 215)
        Me.Label_Comm_Debug_7.Name = "Label_Comm_Debug_7"
        Me.Label_Comm_Debug_7.Size = New System.Drawing.Size(13, 13)
        Me.Label_Comm_Debug_7.TabIndex = 574
        Me.Label_Comm_Debug_7.Text = "7"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 314)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 13)
        Me.Label2.TabIndex = 592
        Me.Label2.Text = "Count-Noarmal_Stream_CS_Good"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(63, 295)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(152, 13)
        Me.Label3.TabIndex = 591
        Me.Label3.Text = "Count-Normal_Stream_CS_Fail"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(105, 275)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(110, 13)
        Me.Label4.TabIndex = 590
        Me.Label4.Text = "Count-Normal_Stream"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 256)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(192, 13)
        Me.Label5.TabIndex = 589
        Me.Label5.Text = "Count-No_s_BLOCK_PC_END_Marker"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(101, 234)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(114, 13)
        Me.Label6.TabIndex = 588
        Me.Label6.Text = "Count-Excpt_4_Above"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(52, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(162, 13)
        Me.Label7.TabIndex = 587
        Me.Label7.Text = "Count-Take_Portion_of_Inbound"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(69, 195)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(146, 13)
        Me.Label8.TabIndex = 586
        Me.Label8.Text = "Count-s_BLOCK_PC_START"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(113, 176)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 13)
        Me.Label9.TabIndex = 585
        Me.Label9.Text = "Count-No_Start-End"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(128, 156)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 13)
        Me.Label10.TabIndex = 584
        Me.Label10.Text = "Count-Normal-blk"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(135, 137)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 13)
        Me.Label11.TabIndex = 583
        Me.Label11.Text = "Count-Large-blk"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(145, 115)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 13)
        Me.Label12.TabIndex = 582
        Me.Label12.Text = "len(sInbound)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(87, 96)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(129, 13)
        Me.Label13.TabIndex = 581
        Me.Label13.Text = "len(moComm.GetInbound)"
        '
        'Lost_Connection
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(285, 349)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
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
        Me.Controls.Add(Me.PictureBox_Connection)
        Me.Controls.Add(Me.Label_Dots)
        Me.Controls.Add(Me.Button_End)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinimumSize = New System.Drawing.Size(301, 165)
        Me.Name = "Lost_Connection"
        Me.Text = "Lost_Connection"
        Me.TopMost = True
        CType(Me.PictureBox_Connection, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_Connection As System.Windows.Forms.PictureBox
    Friend WithEvents Button_End As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_Dots As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_1 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_2 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_6 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_5 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_12 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_11 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_10 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_9 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_8 As System.Windows.Forms.Label
    Friend WithEvents Label_Comm_Debug_7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
