<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pre_Console_Audit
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pre_Console_Audit))
    Me.Button_Cancel = New System.Windows.Forms.Button()
    Me.Button_Accept = New System.Windows.Forms.Button()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
    Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog()
    Me.Button_Skip = New System.Windows.Forms.Button()
    Me.Label_Read_ONLY = New System.Windows.Forms.Label()
    Me.PictureBox_Got_File = New System.Windows.Forms.PictureBox()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label_Audit_File_Name = New System.Windows.Forms.Label()
    Me.Button_Load_Pre_Audit_File = New System.Windows.Forms.Button()
    Me.Label_Saving = New System.Windows.Forms.Label()
    Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
    Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
    CType(Me.PictureBox_Got_File, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Button_Cancel
    '
    Me.Button_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Cancel.Location = New System.Drawing.Point(415, 241)
    Me.Button_Cancel.Name = "Button_Cancel"
    Me.Button_Cancel.Size = New System.Drawing.Size(75, 28)
    Me.Button_Cancel.TabIndex = 800
    Me.Button_Cancel.Text = "Cancel"
    Me.Button_Cancel.UseVisualStyleBackColor = True
    '
    'Button_Accept
    '
    Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Accept.Location = New System.Drawing.Point(499, 241)
    Me.Button_Accept.Name = "Button_Accept"
    Me.Button_Accept.Size = New System.Drawing.Size(75, 28)
    Me.Button_Accept.TabIndex = 801
    Me.Button_Accept.Text = "Accept"
    Me.Button_Accept.UseVisualStyleBackColor = True
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 16.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.DarkBlue
    Me.Label2.Location = New System.Drawing.Point(190, 18)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(206, 26)
    Me.Label2.TabIndex = 802
    Me.Label2.Text = "Pre-Console Audit"
    '
    'dlgOpenFile
    '
    Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
    Me.dlgOpenFile.FilterIndex = 2
    '
    'Button_Skip
    '
    Me.Button_Skip.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Skip.Location = New System.Drawing.Point(184, 176)
    Me.Button_Skip.Name = "Button_Skip"
    Me.Button_Skip.Size = New System.Drawing.Size(214, 28)
    Me.Button_Skip.TabIndex = 799
    Me.Button_Skip.Text = "Skip Pre-Console_Audit File"
    Me.Button_Skip.UseVisualStyleBackColor = True
    '
    'Label_Read_ONLY
    '
    Me.Label_Read_ONLY.AutoSize = True
    Me.Label_Read_ONLY.BackColor = System.Drawing.Color.Yellow
    Me.Label_Read_ONLY.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Read_ONLY.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Read_ONLY.Location = New System.Drawing.Point(3, 253)
    Me.Label_Read_ONLY.Name = "Label_Read_ONLY"
    Me.Label_Read_ONLY.Size = New System.Drawing.Size(97, 22)
    Me.Label_Read_ONLY.TabIndex = 806
    Me.Label_Read_ONLY.Text = "Read ONLY"
    Me.Label_Read_ONLY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Label_Read_ONLY.Visible = False
    '
    'PictureBox_Got_File
    '
    Me.PictureBox_Got_File.BackColor = System.Drawing.Color.Transparent
    Me.PictureBox_Got_File.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
    Me.PictureBox_Got_File.InitialImage = CType(resources.GetObject("PictureBox_Got_File.InitialImage"), System.Drawing.Image)
    Me.PictureBox_Got_File.Location = New System.Drawing.Point(403, 94)
    Me.PictureBox_Got_File.Name = "PictureBox_Got_File"
    Me.PictureBox_Got_File.Size = New System.Drawing.Size(34, 27)
    Me.PictureBox_Got_File.TabIndex = 805
    Me.PictureBox_Got_File.TabStop = False
    Me.PictureBox_Got_File.Visible = False
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label1.Location = New System.Drawing.Point(68, 58)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(444, 23)
    Me.Label1.TabIndex = 804
    Me.Label1.Text = "Attach Pre-Console Audit file to the current Project File"
    Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Label_Audit_File_Name
    '
    Me.Label_Audit_File_Name.BackColor = System.Drawing.Color.Transparent
    Me.Label_Audit_File_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Audit_File_Name.Location = New System.Drawing.Point(9, 136)
    Me.Label_Audit_File_Name.Name = "Label_Audit_File_Name"
    Me.Label_Audit_File_Name.Size = New System.Drawing.Size(564, 23)
    Me.Label_Audit_File_Name.TabIndex = 803
    Me.Label_Audit_File_Name.Text = "Audit File SR#123 Jan 10.adf"
    Me.Label_Audit_File_Name.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Button_Load_Pre_Audit_File
    '
    Me.Button_Load_Pre_Audit_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Button_Load_Pre_Audit_File.Location = New System.Drawing.Point(184, 93)
    Me.Button_Load_Pre_Audit_File.Name = "Button_Load_Pre_Audit_File"
    Me.Button_Load_Pre_Audit_File.Size = New System.Drawing.Size(214, 28)
    Me.Button_Load_Pre_Audit_File.TabIndex = 798
    Me.Button_Load_Pre_Audit_File.Text = "Get Pre-Console_Audit File"
    Me.Button_Load_Pre_Audit_File.UseVisualStyleBackColor = True
    '
    'Label_Saving
    '
    Me.Label_Saving.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Label_Saving.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label_Saving.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Saving.ForeColor = System.Drawing.Color.Green
    Me.Label_Saving.Location = New System.Drawing.Point(415, 209)
    Me.Label_Saving.Name = "Label_Saving"
    Me.Label_Saving.Size = New System.Drawing.Size(159, 20)
    Me.Label_Saving.TabIndex = 838
    Me.Label_Saving.Text = ">>> Saving <<<"
    Me.Label_Saving.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.Label_Saving.Visible = False
    '
    'Timer1
    '
    Me.Timer1.Interval = 200
    '
    'ProgressBar1
    '
    Me.ProgressBar1.Location = New System.Drawing.Point(415, 230)
    Me.ProgressBar1.Name = "ProgressBar1"
    Me.ProgressBar1.Size = New System.Drawing.Size(159, 5)
    Me.ProgressBar1.TabIndex = 840
    Me.ProgressBar1.Visible = False
    '
    'Pre_Console_Audit
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackgroundImage = My.Resources.Resources.background_textures_038
    Me.ClientSize = New System.Drawing.Size(588, 278)
    Me.Controls.Add(Me.ProgressBar1)
    Me.Controls.Add(Me.Label_Saving)
    Me.Controls.Add(Me.Button_Cancel)
    Me.Controls.Add(Me.Button_Accept)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Button_Skip)
    Me.Controls.Add(Me.Label_Read_ONLY)
    Me.Controls.Add(Me.PictureBox_Got_File)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Label_Audit_File_Name)
    Me.Controls.Add(Me.Button_Load_Pre_Audit_File)
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Pre_Console_Audit"
    CType(Me.PictureBox_Got_File, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Button_Cancel As System.Windows.Forms.Button
  Friend WithEvents Button_Accept As System.Windows.Forms.Button
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
  Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
  Friend WithEvents Button_Skip As System.Windows.Forms.Button
  Friend WithEvents Label_Read_ONLY As System.Windows.Forms.Label
  Friend WithEvents PictureBox_Got_File As System.Windows.Forms.PictureBox
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents Label_Audit_File_Name As System.Windows.Forms.Label
  Friend WithEvents Button_Load_Pre_Audit_File As System.Windows.Forms.Button
  Friend WithEvents Label_Saving As System.Windows.Forms.Label
  Friend WithEvents Timer1 As System.Windows.Forms.Timer
  Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
End Class
