<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Gammas_Del_H_abs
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
        Me.TextBox_Abs_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_5 = New System.Windows.Forms.TextBox()
        Me.TextBox_Abs_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_4 = New System.Windows.Forms.TextBox()
        Me.TextBox_Abs_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_3 = New System.Windows.Forms.TextBox()
        Me.TextBox_Abs_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_2 = New System.Windows.Forms.TextBox()
        Me.TextBox_Abs_1 = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label_Del_H_Unit = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label_Del_H_absUnit = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CheckBox_English_Unit = New System.Windows.Forms.CheckBox()
        Me.Button_Convert_to_met = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox_DGM_Gamma = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_H_E_1 = New System.Windows.Forms.Label()
        Me.TextBox_Del_H_E_2 = New System.Windows.Forms.Label()
        Me.TextBox_Del_H_E_3 = New System.Windows.Forms.Label()
        Me.TextBox_Del_H_E_4 = New System.Windows.Forms.Label()
        Me.TextBox_Del_H_E_5 = New System.Windows.Forms.Label()
        Me.TextBox_Abs_E_1 = New System.Windows.Forms.Label()
        Me.TextBox_Abs_E_2 = New System.Windows.Forms.Label()
        Me.TextBox_Abs_E_3 = New System.Windows.Forms.Label()
        Me.TextBox_Abs_E_4 = New System.Windows.Forms.Label()
        Me.TextBox_Abs_E_5 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox_Enc_Counts_Per_Rev = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox_Abs_5
        '
        Me.TextBox_Abs_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Abs_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_5.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Abs_5.Location = New System.Drawing.Point(198, 252)
        Me.TextBox_Abs_5.Name = "TextBox_Abs_5"
        Me.TextBox_Abs_5.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_Abs_5.TabIndex = 181
        Me.TextBox_Abs_5.Text = "1234"
        Me.TextBox_Abs_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_H_5
        '
        Me.TextBox_Del_H_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Del_H_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_5.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_Del_H_5.Location = New System.Drawing.Point(70, 252)
        Me.TextBox_Del_H_5.Name = "TextBox_Del_H_5"
        Me.TextBox_Del_H_5.Size = New System.Drawing.Size(51, 26)
        Me.TextBox_Del_H_5.TabIndex = 179
        Me.TextBox_Del_H_5.Text = "1234"
        Me.TextBox_Del_H_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Abs_4
        '
        Me.TextBox_Abs_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Abs_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_4.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Abs_4.Location = New System.Drawing.Point(198, 219)
        Me.TextBox_Abs_4.Name = "TextBox_Abs_4"
        Me.TextBox_Abs_4.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_Abs_4.TabIndex = 178
        Me.TextBox_Abs_4.Text = "1234"
        Me.TextBox_Abs_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_H_4
        '
        Me.TextBox_Del_H_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Del_H_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_4.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_Del_H_4.Location = New System.Drawing.Point(70, 219)
        Me.TextBox_Del_H_4.Name = "TextBox_Del_H_4"
        Me.TextBox_Del_H_4.Size = New System.Drawing.Size(51, 26)
        Me.TextBox_Del_H_4.TabIndex = 176
        Me.TextBox_Del_H_4.Text = "1234"
        Me.TextBox_Del_H_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Abs_3
        '
        Me.TextBox_Abs_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Abs_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_3.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Abs_3.Location = New System.Drawing.Point(198, 186)
        Me.TextBox_Abs_3.Name = "TextBox_Abs_3"
        Me.TextBox_Abs_3.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_Abs_3.TabIndex = 175
        Me.TextBox_Abs_3.Text = "1234"
        Me.TextBox_Abs_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_H_3
        '
        Me.TextBox_Del_H_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Del_H_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_3.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_Del_H_3.Location = New System.Drawing.Point(70, 186)
        Me.TextBox_Del_H_3.Name = "TextBox_Del_H_3"
        Me.TextBox_Del_H_3.Size = New System.Drawing.Size(51, 26)
        Me.TextBox_Del_H_3.TabIndex = 173
        Me.TextBox_Del_H_3.Text = "1234"
        Me.TextBox_Del_H_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Abs_2
        '
        Me.TextBox_Abs_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Abs_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_2.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Abs_2.Location = New System.Drawing.Point(198, 154)
        Me.TextBox_Abs_2.Name = "TextBox_Abs_2"
        Me.TextBox_Abs_2.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_Abs_2.TabIndex = 172
        Me.TextBox_Abs_2.Text = "1234"
        Me.TextBox_Abs_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_H_2
        '
        Me.TextBox_Del_H_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Del_H_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_Del_H_2.Location = New System.Drawing.Point(70, 154)
        Me.TextBox_Del_H_2.Name = "TextBox_Del_H_2"
        Me.TextBox_Del_H_2.Size = New System.Drawing.Size(51, 26)
        Me.TextBox_Del_H_2.TabIndex = 170
        Me.TextBox_Del_H_2.Text = "1234"
        Me.TextBox_Del_H_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Abs_1
        '
        Me.TextBox_Abs_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Abs_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_1.ForeColor = System.Drawing.Color.DarkViolet
        Me.TextBox_Abs_1.Location = New System.Drawing.Point(198, 121)
        Me.TextBox_Abs_1.Name = "TextBox_Abs_1"
        Me.TextBox_Abs_1.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_Abs_1.TabIndex = 169
        Me.TextBox_Abs_1.Text = "1234"
        Me.TextBox_Abs_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_H_1
        '
        Me.TextBox_Del_H_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Del_H_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.TextBox_Del_H_1.Location = New System.Drawing.Point(70, 121)
        Me.TextBox_Del_H_1.Name = "TextBox_Del_H_1"
        Me.TextBox_Del_H_1.Size = New System.Drawing.Size(51, 26)
        Me.TextBox_Del_H_1.TabIndex = 167
        Me.TextBox_Del_H_1.Text = "123.4"
        Me.TextBox_Del_H_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(42, 256)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(22, 17)
        Me.Label1.TabIndex = 289
        Me.Label1.Text = "5."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(42, 223)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 17)
        Me.Label2.TabIndex = 288
        Me.Label2.Text = "4."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(42, 190)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 17)
        Me.Label3.TabIndex = 287
        Me.Label3.Text = "3."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(42, 158)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 17)
        Me.Label4.TabIndex = 286
        Me.Label4.Text = "2."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(42, 125)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 17)
        Me.Label5.TabIndex = 285
        Me.Label5.Text = "1."
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label42.Location = New System.Drawing.Point(195, 63)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(84, 18)
        Me.Label42.TabIndex = 292
        Me.Label42.Text = "Delta_H@"
        '
        'Label_Del_H_Unit
        '
        Me.Label_Del_H_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Unit.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label_Del_H_Unit.Location = New System.Drawing.Point(58, 84)
        Me.Label_Del_H_Unit.Name = "Label_Del_H_Unit"
        Me.Label_Del_H_Unit.Size = New System.Drawing.Size(80, 18)
        Me.Label_Del_H_Unit.TabIndex = 294
        Me.Label_Del_H_Unit.Text = "(mm-H2O)"
        Me.Label_Del_H_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label8.Location = New System.Drawing.Point(64, 63)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(68, 18)
        Me.Label8.TabIndex = 293
        Me.Label8.Text = "Delta_H"
        '
        'Label_Del_H_absUnit
        '
        Me.Label_Del_H_absUnit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H_absUnit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_absUnit.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label_Del_H_absUnit.Location = New System.Drawing.Point(198, 82)
        Me.Label_Del_H_absUnit.Name = "Label_Del_H_absUnit"
        Me.Label_Del_H_absUnit.Size = New System.Drawing.Size(86, 18)
        Me.Label_Del_H_absUnit.TabIndex = 295
        Me.Label_Del_H_absUnit.Text = "(mm-H2O)"
        Me.Label_Del_H_absUnit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(78, 99)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 18)
        Me.Label6.TabIndex = 296
        Me.Label6.Text = "xxx.x"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkViolet
        Me.Label10.Location = New System.Drawing.Point(213, 98)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(47, 18)
        Me.Label10.TabIndex = 298
        Me.Label10.Text = "xx.xxx"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Exit
        '
        Me.Button_Exit.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.ForeColor = System.Drawing.Color.Green
        Me.Button_Exit.Location = New System.Drawing.Point(217, 327)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(120, 26)
        Me.Button_Exit.TabIndex = 356
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = False
        '
        'Button_Accept
        '
        Me.Button_Accept.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.ForeColor = System.Drawing.Color.Green
        Me.Button_Accept.Location = New System.Drawing.Point(72, 327)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(120, 26)
        Me.Button_Accept.TabIndex = 355
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(109, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(176, 20)
        Me.Label11.TabIndex = 357
        Me.Label11.Text = "Calibration Table For"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(105, 29)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(190, 20)
        Me.Label12.TabIndex = 358
        Me.Label12.Text = "Delta-H@ and Gamma"
        '
        'CheckBox_English_Unit
        '
        Me.CheckBox_English_Unit.AutoSize = True
        Me.CheckBox_English_Unit.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_English_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_English_Unit.Location = New System.Drawing.Point(42, 290)
        Me.CheckBox_English_Unit.Name = "CheckBox_English_Unit"
        Me.CheckBox_English_Unit.Size = New System.Drawing.Size(171, 21)
        Me.CheckBox_English_Unit.TabIndex = 359
        Me.CheckBox_English_Unit.Text = "Values in English Units"
        Me.CheckBox_English_Unit.UseVisualStyleBackColor = False
        '
        'Button_Convert_to_met
        '
        Me.Button_Convert_to_met.BackColor = System.Drawing.SystemColors.Control
        Me.Button_Convert_to_met.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Convert_to_met.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button_Convert_to_met.Location = New System.Drawing.Point(217, 287)
        Me.Button_Convert_to_met.Name = "Button_Convert_to_met"
        Me.Button_Convert_to_met.Size = New System.Drawing.Size(120, 26)
        Me.Button_Convert_to_met.TabIndex = 360
        Me.Button_Convert_to_met.Text = "Convert to Metrics"
        Me.Button_Convert_to_met.UseVisualStyleBackColor = False
        Me.Button_Convert_to_met.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(366, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 18)
        Me.Label9.TabIndex = 1105
        Me.Label9.Text = "DGM Gamma"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(389, 99)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(71, 18)
        Me.Label7.TabIndex = 1106
        Me.Label7.Text = "(Average)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_DGM_Gamma
        '
        Me.TextBox_DGM_Gamma.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_DGM_Gamma.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_DGM_Gamma.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_DGM_Gamma.Location = New System.Drawing.Point(387, 119)
        Me.TextBox_DGM_Gamma.Name = "TextBox_DGM_Gamma"
        Me.TextBox_DGM_Gamma.Size = New System.Drawing.Size(73, 26)
        Me.TextBox_DGM_Gamma.TabIndex = 1107
        Me.TextBox_DGM_Gamma.Text = "1234"
        Me.TextBox_DGM_Gamma.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_H_E_1
        '
        Me.TextBox_Del_H_E_1.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Del_H_E_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_E_1.Location = New System.Drawing.Point(3, 22)
        Me.TextBox_Del_H_E_1.Name = "TextBox_Del_H_E_1"
        Me.TextBox_Del_H_E_1.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_H_E_1.TabIndex = 1108
        Me.TextBox_Del_H_E_1.Text = "9.999"
        Me.TextBox_Del_H_E_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_E_2
        '
        Me.TextBox_Del_H_E_2.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Del_H_E_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_E_2.Location = New System.Drawing.Point(3, 54)
        Me.TextBox_Del_H_E_2.Name = "TextBox_Del_H_E_2"
        Me.TextBox_Del_H_E_2.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_H_E_2.TabIndex = 1109
        Me.TextBox_Del_H_E_2.Text = "9.999"
        Me.TextBox_Del_H_E_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_E_3
        '
        Me.TextBox_Del_H_E_3.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Del_H_E_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_E_3.Location = New System.Drawing.Point(3, 87)
        Me.TextBox_Del_H_E_3.Name = "TextBox_Del_H_E_3"
        Me.TextBox_Del_H_E_3.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_H_E_3.TabIndex = 1110
        Me.TextBox_Del_H_E_3.Text = "9.999"
        Me.TextBox_Del_H_E_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_E_4
        '
        Me.TextBox_Del_H_E_4.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Del_H_E_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_E_4.Location = New System.Drawing.Point(3, 120)
        Me.TextBox_Del_H_E_4.Name = "TextBox_Del_H_E_4"
        Me.TextBox_Del_H_E_4.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_H_E_4.TabIndex = 1111
        Me.TextBox_Del_H_E_4.Text = "9.999"
        Me.TextBox_Del_H_E_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_H_E_5
        '
        Me.TextBox_Del_H_E_5.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Del_H_E_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_H_E_5.Location = New System.Drawing.Point(3, 153)
        Me.TextBox_Del_H_E_5.Name = "TextBox_Del_H_E_5"
        Me.TextBox_Del_H_E_5.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Del_H_E_5.TabIndex = 1112
        Me.TextBox_Del_H_E_5.Text = "9.999"
        Me.TextBox_Del_H_E_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Abs_E_1
        '
        Me.TextBox_Abs_E_1.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Abs_E_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_E_1.Location = New System.Drawing.Point(4, 25)
        Me.TextBox_Abs_E_1.Name = "TextBox_Abs_E_1"
        Me.TextBox_Abs_E_1.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Abs_E_1.TabIndex = 1113
        Me.TextBox_Abs_E_1.Text = "9.999"
        Me.TextBox_Abs_E_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Abs_E_2
        '
        Me.TextBox_Abs_E_2.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Abs_E_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_E_2.Location = New System.Drawing.Point(4, 56)
        Me.TextBox_Abs_E_2.Name = "TextBox_Abs_E_2"
        Me.TextBox_Abs_E_2.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Abs_E_2.TabIndex = 1114
        Me.TextBox_Abs_E_2.Text = "9.999"
        Me.TextBox_Abs_E_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Abs_E_3
        '
        Me.TextBox_Abs_E_3.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Abs_E_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_E_3.Location = New System.Drawing.Point(4, 90)
        Me.TextBox_Abs_E_3.Name = "TextBox_Abs_E_3"
        Me.TextBox_Abs_E_3.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Abs_E_3.TabIndex = 1115
        Me.TextBox_Abs_E_3.Text = "9.999"
        Me.TextBox_Abs_E_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Abs_E_4
        '
        Me.TextBox_Abs_E_4.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Abs_E_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_E_4.Location = New System.Drawing.Point(4, 123)
        Me.TextBox_Abs_E_4.Name = "TextBox_Abs_E_4"
        Me.TextBox_Abs_E_4.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Abs_E_4.TabIndex = 1116
        Me.TextBox_Abs_E_4.Text = "9.999"
        Me.TextBox_Abs_E_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Abs_E_5
        '
        Me.TextBox_Abs_E_5.BackColor = System.Drawing.Color.Transparent
        Me.TextBox_Abs_E_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Abs_E_5.Location = New System.Drawing.Point(4, 157)
        Me.TextBox_Abs_E_5.Name = "TextBox_Abs_E_5"
        Me.TextBox_Abs_E_5.Size = New System.Drawing.Size(52, 23)
        Me.TextBox_Abs_E_5.TabIndex = 1117
        Me.TextBox_Abs_E_5.Text = "9.999"
        Me.TextBox_Abs_E_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(5, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(60, 17)
        Me.Label22.TabIndex = 1118
        Me.Label22.Text = "(in-H20)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(2, 4)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(60, 17)
        Me.Label23.TabIndex = 1119
        Me.Label23.Text = "(in-H20)"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 500
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.TextBox_Del_H_E_1)
        Me.Panel1.Controls.Add(Me.TextBox_Del_H_E_2)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.TextBox_Del_H_E_3)
        Me.Panel1.Controls.Add(Me.TextBox_Del_H_E_4)
        Me.Panel1.Controls.Add(Me.TextBox_Del_H_E_5)
        Me.Panel1.Location = New System.Drawing.Point(119, 100)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(68, 181)
        Me.Panel1.TabIndex = 1120
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.TextBox_Abs_E_1)
        Me.Panel2.Controls.Add(Me.TextBox_Abs_E_2)
        Me.Panel2.Controls.Add(Me.TextBox_Abs_E_5)
        Me.Panel2.Controls.Add(Me.TextBox_Abs_E_3)
        Me.Panel2.Controls.Add(Me.TextBox_Abs_E_4)
        Me.Panel2.Location = New System.Drawing.Point(272, 96)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(68, 181)
        Me.Panel2.TabIndex = 1121
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Blue
        Me.Label13.Location = New System.Drawing.Point(347, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(156, 18)
        Me.Label13.TabIndex = 1122
        Me.Label13.Text = "DGM Encoder Type"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(352, 180)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(140, 18)
        Me.Label14.TabIndex = 1123
        Me.Label14.Text = "(Counts/Revolution)"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Enc_Counts_Per_Rev
        '
        Me.TextBox_Enc_Counts_Per_Rev.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox_Enc_Counts_Per_Rev.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Enc_Counts_Per_Rev.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Enc_Counts_Per_Rev.Location = New System.Drawing.Point(401, 201)
        Me.TextBox_Enc_Counts_Per_Rev.Name = "TextBox_Enc_Counts_Per_Rev"
        Me.TextBox_Enc_Counts_Per_Rev.Size = New System.Drawing.Size(42, 26)
        Me.TextBox_Enc_Counts_Per_Rev.TabIndex = 1124
        Me.TextBox_Enc_Counts_Per_Rev.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Gammas_Del_H_abs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.background_textures_038
        Me.ClientSize = New System.Drawing.Size(510, 371)
        Me.Controls.Add(Me.TextBox_Enc_Counts_Per_Rev)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TextBox_Del_H_5)
        Me.Controls.Add(Me.TextBox_Del_H_4)
        Me.Controls.Add(Me.TextBox_Del_H_3)
        Me.Controls.Add(Me.TextBox_Del_H_2)
        Me.Controls.Add(Me.TextBox_Del_H_1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.TextBox_DGM_Gamma)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Button_Convert_to_met)
        Me.Controls.Add(Me.CheckBox_English_Unit)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label_Del_H_absUnit)
        Me.Controls.Add(Me.Label_Del_H_Unit)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TextBox_Abs_5)
        Me.Controls.Add(Me.TextBox_Abs_4)
        Me.Controls.Add(Me.TextBox_Abs_3)
        Me.Controls.Add(Me.TextBox_Abs_2)
        Me.Controls.Add(Me.TextBox_Abs_1)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Gammas_Del_H_abs"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox_Abs_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_H_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Abs_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_H_4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Abs_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_H_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Abs_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_H_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Abs_1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_H_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_Unit As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_Del_H_absUnit As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_English_Unit As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Convert_to_met As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox_DGM_Gamma As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_H_E_1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_E_2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_E_3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_E_4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Del_H_E_5 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Abs_E_1 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Abs_E_2 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Abs_E_3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Abs_E_4 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Abs_E_5 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Enc_Counts_Per_Rev As System.Windows.Forms.TextBox
End Class
