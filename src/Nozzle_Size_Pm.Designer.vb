<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Nozzle_Size_Pm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Nozzle_Size_Pm))
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox_Checked = New System.Windows.Forms.PictureBox()
        Me.TextBox_Pm = New System.Windows.Forms.TextBox()
        Me.Label_Del_H_abs_Units = New System.Windows.Forms.Label()
        Me.Label_Del_H_abs = New System.Windows.Forms.Label()
        Me.Label_Pb_Units = New System.Windows.Forms.Label()
        Me.Label_Pb = New System.Windows.Forms.Label()
        Me.Label_Ps_Units = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_Checked, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(196, 298)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(83, 23)
        Me.Button_Accept.TabIndex = 1
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Button_Exit
        '
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.Location = New System.Drawing.Point(303, 298)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(83, 23)
        Me.Button_Exit.TabIndex = 2
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.PictureBox_Checked)
        Me.Panel1.Controls.Add(Me.TextBox_Pm)
        Me.Panel1.Controls.Add(Me.Label_Del_H_abs_Units)
        Me.Panel1.Controls.Add(Me.Label_Del_H_abs)
        Me.Panel1.Controls.Add(Me.Label_Pb_Units)
        Me.Panel1.Controls.Add(Me.Label_Pb)
        Me.Panel1.Controls.Add(Me.Label_Ps_Units)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(365, 308)
        Me.Panel1.TabIndex = 5
        '
        'PictureBox_Checked
        '
        Me.PictureBox_Checked.BackgroundImage = My.Resources.Resources.Checked_Not1
        Me.PictureBox_Checked.Location = New System.Drawing.Point(261, 264)
        Me.PictureBox_Checked.Name = "PictureBox_Checked"
        Me.PictureBox_Checked.Size = New System.Drawing.Size(15, 15)
        Me.PictureBox_Checked.TabIndex = 11
        Me.PictureBox_Checked.TabStop = False
        '
        'TextBox_Pm
        '
        Me.TextBox_Pm.BackColor = System.Drawing.SystemColors.InactiveBorder
        Me.TextBox_Pm.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Pm.Location = New System.Drawing.Point(84, 252)
        Me.TextBox_Pm.Name = "TextBox_Pm"
        Me.TextBox_Pm.Size = New System.Drawing.Size(84, 35)
        Me.TextBox_Pm.TabIndex = 10
        Me.TextBox_Pm.Text = "0.0"
        Me.TextBox_Pm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_H_abs_Units
        '
        Me.Label_Del_H_abs_Units.AutoSize = True
        Me.Label_Del_H_abs_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_abs_Units.Location = New System.Drawing.Point(199, 159)
        Me.Label_Del_H_abs_Units.Name = "Label_Del_H_abs_Units"
        Me.Label_Del_H_abs_Units.Size = New System.Drawing.Size(84, 29)
        Me.Label_Del_H_abs_Units.TabIndex = 9
        Me.Label_Del_H_abs_Units.Text = "mmHg"
        '
        'Label_Del_H_abs
        '
        Me.Label_Del_H_abs.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_abs.Location = New System.Drawing.Point(114, 159)
        Me.Label_Del_H_abs.Name = "Label_Del_H_abs"
        Me.Label_Del_H_abs.Size = New System.Drawing.Size(89, 29)
        Me.Label_Del_H_abs.TabIndex = 8
        Me.Label_Del_H_abs.Text = "."
        Me.Label_Del_H_abs.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Pb_Units
        '
        Me.Label_Pb_Units.AutoSize = True
        Me.Label_Pb_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pb_Units.Location = New System.Drawing.Point(200, 112)
        Me.Label_Pb_Units.Name = "Label_Pb_Units"
        Me.Label_Pb_Units.Size = New System.Drawing.Size(63, 29)
        Me.Label_Pb_Units.TabIndex = 7
        Me.Label_Pb_Units.Text = "inHg"
        '
        'Label_Pb
        '
        Me.Label_Pb.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pb.Location = New System.Drawing.Point(114, 112)
        Me.Label_Pb.Name = "Label_Pb"
        Me.Label_Pb.Size = New System.Drawing.Size(89, 29)
        Me.Label_Pb.TabIndex = 6
        Me.Label_Pb.Text = "."
        Me.Label_Pb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Ps_Units
        '
        Me.Label_Ps_Units.AutoSize = True
        Me.Label_Ps_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Ps_Units.Location = New System.Drawing.Point(177, 255)
        Me.Label_Ps_Units.Name = "Label_Ps_Units"
        Me.Label_Ps_Units.Size = New System.Drawing.Size(63, 29)
        Me.Label_Ps_Units.TabIndex = 5
        Me.Label_Ps_Units.Text = "inHg"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(25, 200)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(337, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "[Click HERE] to use values above to calculate Pm"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 228)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(211, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "or  Manually enter value below. "
        '
        'Nozzle_Size_Pm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(398, 333)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Name = "Nozzle_Size_Pm"
        Me.Text = "Nozzle_Size_Pm"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox_Checked, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Pm As System.Windows.Forms.TextBox
    Friend WithEvents Label_Del_H_abs_Units As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_abs As System.Windows.Forms.Label
    Friend WithEvents Label_Pb_Units As System.Windows.Forms.Label
    Friend WithEvents Label_Pb As System.Windows.Forms.Label
    Friend WithEvents Label_Ps_Units As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox_Checked As System.Windows.Forms.PictureBox
End Class
