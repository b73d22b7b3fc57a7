<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Stack_Pressure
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Stack_Pressure))
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Label_Num_4 = New System.Windows.Forms.Label()
        Me.Label_Text_4 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel_Stack_Pressure = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_PS_mm = New System.Windows.Forms.Label()
        Me.Button_Trans_2_Method2 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label_PS_mb = New System.Windows.Forms.Label()
        Me.Label_PS_in = New System.Windows.Forms.Label()
        Me.Label_Complete = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Button_Redo = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label_Text_2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label_Text_1b = New System.Windows.Forms.Label()
        Me.Button_3 = New System.Windows.Forms.Button()
        Me.Label_Num_3 = New System.Windows.Forms.Label()
        Me.Label_Text_3 = New System.Windows.Forms.Label()
        Me.Label_Delta_P_Unit = New System.Windows.Forms.Label()
        Me.Label_Delta_P_ = New System.Windows.Forms.Label()
        Me.Label_Current_Traverse_Pt = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button_2 = New System.Windows.Forms.Button()
        Me.Label_Num_2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label_Text_1 = New System.Windows.Forms.Label()
        Me.Button_1 = New System.Windows.Forms.Button()
        Me.Label_Num_1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox_CK_4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CK_3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CK_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CK_1 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox_Baro_In = New System.Windows.Forms.TextBox()
        Me.TextBox_Baro_mm = New System.Windows.Forms.TextBox()
        Me.TextBox_Baro_mb = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_P_in = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_P_mm = New System.Windows.Forms.TextBox()
        Me.TextBox_Del_P_mb = New System.Windows.Forms.TextBox()
        Me.Label_Saving_Msg = New System.Windows.Forms.Label()
        Me.Panel_Stack_Pressure.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox_CK_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CK_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CK_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CK_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(227, 9)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(74, 26)
        Me.Button_Accept.TabIndex = 990
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Label_Num_4
        '
        Me.Label_Num_4.AutoSize = True
        Me.Label_Num_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Num_4.ForeColor = System.Drawing.Color.Black
        Me.Label_Num_4.Location = New System.Drawing.Point(3, 9)
        Me.Label_Num_4.Name = "Label_Num_4"
        Me.Label_Num_4.Size = New System.Drawing.Size(22, 18)
        Me.Label_Num_4.TabIndex = 813
        Me.Label_Num_4.Text = "4."
        Me.Label_Num_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Text_4
        '
        Me.Label_Text_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Text_4.ForeColor = System.Drawing.Color.Black
        Me.Label_Text_4.Location = New System.Drawing.Point(21, 9)
        Me.Label_Text_4.Name = "Label_Text_4"
        Me.Label_Text_4.Size = New System.Drawing.Size(171, 28)
        Me.Label_Text_4.TabIndex = 812
        Me.Label_Text_4.Text = "Save result to console."
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Panel_Stack_Pressure
        '
        Me.Panel_Stack_Pressure.BackColor = System.Drawing.Color.White
        Me.Panel_Stack_Pressure.Controls.Add(Me.Label2)
        Me.Panel_Stack_Pressure.Controls.Add(Me.Label8)
        Me.Panel_Stack_Pressure.Controls.Add(Me.Label12)
        Me.Panel_Stack_Pressure.Controls.Add(Me.Label_PS_mm)
        Me.Panel_Stack_Pressure.Controls.Add(Me.Button_Trans_2_Method2)
        Me.Panel_Stack_Pressure.Controls.Add(Me.Label11)
        Me.Panel_Stack_Pressure.Controls.Add(Me.Label_PS_mb)
        Me.Panel_Stack_Pressure.Controls.Add(Me.Label_PS_in)
        Me.Panel_Stack_Pressure.Location = New System.Drawing.Point(1, 343)
        Me.Panel_Stack_Pressure.Name = "Panel_Stack_Pressure"
        Me.Panel_Stack_Pressure.Size = New System.Drawing.Size(633, 33)
        Me.Panel_Stack_Pressure.TabIndex = 1326
        Me.Panel_Stack_Pressure.Visible = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(162, 20)
        Me.Label2.TabIndex = 1300
        Me.Label2.Text = "Ps (Stack Pressure):"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(217, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 17)
        Me.Label8.TabIndex = 1302
        Me.Label8.Text = "inHg"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(322, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(48, 17)
        Me.Label12.TabIndex = 1333
        Me.Label12.Text = "mmHg"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PS_mm
        '
        Me.Label_PS_mm.BackColor = System.Drawing.Color.Transparent
        Me.Label_PS_mm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PS_mm.ForeColor = System.Drawing.Color.Maroon
        Me.Label_PS_mm.Location = New System.Drawing.Point(256, 4)
        Me.Label_PS_mm.Name = "Label_PS_mm"
        Me.Label_PS_mm.Size = New System.Drawing.Size(70, 24)
        Me.Label_PS_mm.TabIndex = 1304
        Me.Label_PS_mm.Text = "1000.1"
        Me.Label_PS_mm.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Trans_2_Method2
        '
        Me.Button_Trans_2_Method2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Trans_2_Method2.Location = New System.Drawing.Point(535, 4)
        Me.Button_Trans_2_Method2.Name = "Button_Trans_2_Method2"
        Me.Button_Trans_2_Method2.Size = New System.Drawing.Size(75, 24)
        Me.Button_Trans_2_Method2.TabIndex = 1302
        Me.Button_Trans_2_Method2.Text = "Exit"
        Me.Button_Trans_2_Method2.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Maroon
        Me.Label11.Location = New System.Drawing.Point(431, 8)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(27, 17)
        Me.Label11.TabIndex = 1303
        Me.Label11.Text = "mb"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_PS_mb
        '
        Me.Label_PS_mb.BackColor = System.Drawing.Color.Transparent
        Me.Label_PS_mb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PS_mb.ForeColor = System.Drawing.Color.Maroon
        Me.Label_PS_mb.Location = New System.Drawing.Point(363, 4)
        Me.Label_PS_mb.Name = "Label_PS_mb"
        Me.Label_PS_mb.Size = New System.Drawing.Size(70, 24)
        Me.Label_PS_mb.TabIndex = 1302
        Me.Label_PS_mb.Text = "1000"
        Me.Label_PS_mb.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PS_in
        '
        Me.Label_PS_in.BackColor = System.Drawing.Color.Transparent
        Me.Label_PS_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PS_in.ForeColor = System.Drawing.Color.Maroon
        Me.Label_PS_in.Location = New System.Drawing.Point(159, 4)
        Me.Label_PS_in.Name = "Label_PS_in"
        Me.Label_PS_in.Size = New System.Drawing.Size(60, 24)
        Me.Label_PS_in.TabIndex = 1302
        Me.Label_PS_in.Text = "29.92"
        Me.Label_PS_in.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Complete
        '
        Me.Label_Complete.BackColor = System.Drawing.Color.Green
        Me.Label_Complete.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Complete.ForeColor = System.Drawing.Color.White
        Me.Label_Complete.Location = New System.Drawing.Point(230, 293)
        Me.Label_Complete.Name = "Label_Complete"
        Me.Label_Complete.Size = New System.Drawing.Size(292, 25)
        Me.Label_Complete.TabIndex = 1325
        Me.Label_Complete.Text = "Complete: 03/21/11  3:03:15 PM"
        Me.Label_Complete.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Complete.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(4, 188)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(87, 20)
        Me.Label5.TabIndex = 1324
        Me.Label5.Text = "Pressure"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(70, 282)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 17)
        Me.Label4.TabIndex = 1323
        Me.Label4.Text = "mb"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(70, 214)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 17)
        Me.Label3.TabIndex = 1322
        Me.Label3.Text = "inHg"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(4, 172)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 20)
        Me.Label1.TabIndex = 1319
        Me.Label1.Text = "Barometric"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Purple
        Me.Label10.Location = New System.Drawing.Point(182, 278)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 17)
        Me.Label10.TabIndex = 1317
        Me.Label10.Text = "mb"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Exit
        '
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.Location = New System.Drawing.Point(536, 292)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(74, 26)
        Me.Button_Exit.TabIndex = 1316
        Me.Button_Exit.Text = "Cancel"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'Button_Redo
        '
        Me.Button_Redo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Redo.Location = New System.Drawing.Point(554, 6)
        Me.Button_Redo.Name = "Button_Redo"
        Me.Button_Redo.Size = New System.Drawing.Size(55, 26)
        Me.Button_Redo.TabIndex = 1315
        Me.Button_Redo.Text = "Redo"
        Me.Button_Redo.UseVisualStyleBackColor = True
        Me.Button_Redo.Visible = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.Button_Accept)
        Me.Panel4.Controls.Add(Me.Label_Num_4)
        Me.Panel4.Controls.Add(Me.Label_Text_4)
        Me.Panel4.Location = New System.Drawing.Point(308, 230)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(326, 43)
        Me.Panel4.TabIndex = 1314
        Me.Panel4.Visible = False
        '
        'Label_Text_2
        '
        Me.Label_Text_2.BackColor = System.Drawing.Color.Transparent
        Me.Label_Text_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Text_2.ForeColor = System.Drawing.Color.Black
        Me.Label_Text_2.Location = New System.Drawing.Point(24, 4)
        Me.Label_Text_2.Name = "Label_Text_2"
        Me.Label_Text_2.Size = New System.Drawing.Size(299, 40)
        Me.Label_Text_2.TabIndex = 809
        Me.Label_Text_2.Text = "Put the Pitot Tube in stack and rotate to locate the NULL (zero) point."
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Label_Text_1b)
        Me.Panel3.Controls.Add(Me.Button_3)
        Me.Panel3.Controls.Add(Me.Label_Num_3)
        Me.Panel3.Controls.Add(Me.Label_Text_3)
        Me.Panel3.Location = New System.Drawing.Point(236, 174)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(386, 56)
        Me.Panel3.TabIndex = 1311
        Me.Panel3.Visible = False
        '
        'Label_Text_1b
        '
        Me.Label_Text_1b.AutoSize = True
        Me.Label_Text_1b.BackColor = System.Drawing.Color.Transparent
        Me.Label_Text_1b.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Text_1b.ForeColor = System.Drawing.Color.Black
        Me.Label_Text_1b.Location = New System.Drawing.Point(132, 8)
        Me.Label_Text_1b.Name = "Label_Text_1b"
        Me.Label_Text_1b.Size = New System.Drawing.Size(35, 18)
        Me.Label_Text_1b.TabIndex = 1289
        Me.Label_Text_1b.Text = "only"
        Me.Label_Text_1b.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_3
        '
        Me.Button_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_3.Location = New System.Drawing.Point(317, 7)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(55, 26)
        Me.Button_3.TabIndex = 990
        Me.Button_3.Text = "Next"
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'Label_Num_3
        '
        Me.Label_Num_3.AutoSize = True
        Me.Label_Num_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Num_3.ForeColor = System.Drawing.Color.Black
        Me.Label_Num_3.Location = New System.Drawing.Point(3, 9)
        Me.Label_Num_3.Name = "Label_Num_3"
        Me.Label_Num_3.Size = New System.Drawing.Size(22, 18)
        Me.Label_Num_3.TabIndex = 813
        Me.Label_Num_3.Text = "3."
        Me.Label_Num_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Text_3
        '
        Me.Label_Text_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Text_3.ForeColor = System.Drawing.Color.Black
        Me.Label_Text_3.Location = New System.Drawing.Point(21, 9)
        Me.Label_Text_3.Name = "Label_Text_3"
        Me.Label_Text_3.Size = New System.Drawing.Size(306, 43)
        Me.Label_Text_3.TabIndex = 812
        Me.Label_Text_3.Text = "Now disconnect only the Neg. side of the pitot from the console."
        '
        'Label_Delta_P_Unit
        '
        Me.Label_Delta_P_Unit.AutoSize = True
        Me.Label_Delta_P_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_P_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_Unit.ForeColor = System.Drawing.Color.Purple
        Me.Label_Delta_P_Unit.Location = New System.Drawing.Point(182, 215)
        Me.Label_Delta_P_Unit.Name = "Label_Delta_P_Unit"
        Me.Label_Delta_P_Unit.Size = New System.Drawing.Size(48, 17)
        Me.Label_Delta_P_Unit.TabIndex = 1305
        Me.Label_Delta_P_Unit.Text = "inH  O"
        Me.Label_Delta_P_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Delta_P_
        '
        Me.Label_Delta_P_.AutoSize = True
        Me.Label_Delta_P_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_P_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_P_.ForeColor = System.Drawing.Color.Purple
        Me.Label_Delta_P_.Location = New System.Drawing.Point(123, 174)
        Me.Label_Delta_P_.Name = "Label_Delta_P_"
        Me.Label_Delta_P_.Size = New System.Drawing.Size(62, 17)
        Me.Label_Delta_P_.TabIndex = 1304
        Me.Label_Delta_P_.Text = "Delta-P"
        Me.Label_Delta_P_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_Traverse_Pt
        '
        Me.Label_Current_Traverse_Pt.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_Traverse_Pt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Traverse_Pt.Location = New System.Drawing.Point(230, 5)
        Me.Label_Current_Traverse_Pt.Name = "Label_Current_Traverse_Pt"
        Me.Label_Current_Traverse_Pt.Size = New System.Drawing.Size(240, 24)
        Me.Label_Current_Traverse_Pt.TabIndex = 1302
        Me.Label_Current_Traverse_Pt.Text = "Stack Static Pressure"
        Me.Label_Current_Traverse_Pt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Controls.Add(Me.Button_2)
        Me.Panel2.Controls.Add(Me.Label_Num_2)
        Me.Panel2.Controls.Add(Me.Label_Text_2)
        Me.Panel2.Location = New System.Drawing.Point(159, 118)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(410, 52)
        Me.Panel2.TabIndex = 1310
        Me.Panel2.Visible = False
        '
        'Button_2
        '
        Me.Button_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_2.Location = New System.Drawing.Point(300, 4)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(55, 26)
        Me.Button_2.TabIndex = 989
        Me.Button_2.Text = "Next"
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'Label_Num_2
        '
        Me.Label_Num_2.AutoSize = True
        Me.Label_Num_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Num_2.ForeColor = System.Drawing.Color.Black
        Me.Label_Num_2.Location = New System.Drawing.Point(4, 2)
        Me.Label_Num_2.Name = "Label_Num_2"
        Me.Label_Num_2.Size = New System.Drawing.Size(22, 18)
        Me.Label_Num_2.TabIndex = 811
        Me.Label_Num_2.Text = "2."
        Me.Label_Num_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.Label_Text_1)
        Me.Panel1.Controls.Add(Me.Button_1)
        Me.Panel1.Controls.Add(Me.Label_Num_1)
        Me.Panel1.Location = New System.Drawing.Point(194, 41)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(405, 69)
        Me.Panel1.TabIndex = 1309
        '
        'Label_Text_1
        '
        Me.Label_Text_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Text_1.ForeColor = System.Drawing.Color.Black
        Me.Label_Text_1.Location = New System.Drawing.Point(23, 5)
        Me.Label_Text_1.Name = "Label_Text_1"
        Me.Label_Text_1.Size = New System.Drawing.Size(304, 57)
        Me.Label_Text_1.TabIndex = 1262
        Me.Label_Text_1.Text = "Connect the Pitot tube (Delta_P) to console.  Before clicking [Next] make sure tha" & _
    "t there is no flow accoss the tip of the pitot."
        '
        'Button_1
        '
        Me.Button_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_1.Location = New System.Drawing.Point(333, 10)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(55, 26)
        Me.Button_1.TabIndex = 988
        Me.Button_1.Text = "Next"
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'Label_Num_1
        '
        Me.Label_Num_1.AutoSize = True
        Me.Label_Num_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Num_1.ForeColor = System.Drawing.Color.Black
        Me.Label_Num_1.Location = New System.Drawing.Point(5, 5)
        Me.Label_Num_1.Name = "Label_Num_1"
        Me.Label_Num_1.Size = New System.Drawing.Size(22, 18)
        Me.Label_Num_1.TabIndex = 810
        Me.Label_Num_1.Text = "1."
        Me.Label_Num_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Purple
        Me.Label7.Location = New System.Drawing.Point(205, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 11)
        Me.Label7.TabIndex = 1312
        Me.Label7.Text = "2"
        '
        'PictureBox_CK_4
        '
        Me.PictureBox_CK_4.Image = CType(resources.GetObject("PictureBox_CK_4.Image"), System.Drawing.Image)
        Me.PictureBox_CK_4.Location = New System.Drawing.Point(286, 234)
        Me.PictureBox_CK_4.Name = "PictureBox_CK_4"
        Me.PictureBox_CK_4.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_CK_4.TabIndex = 1313
        Me.PictureBox_CK_4.TabStop = False
        Me.PictureBox_CK_4.Visible = False
        '
        'PictureBox_CK_3
        '
        Me.PictureBox_CK_3.Image = CType(resources.GetObject("PictureBox_CK_3.Image"), System.Drawing.Image)
        Me.PictureBox_CK_3.Location = New System.Drawing.Point(215, 179)
        Me.PictureBox_CK_3.Name = "PictureBox_CK_3"
        Me.PictureBox_CK_3.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_CK_3.TabIndex = 1306
        Me.PictureBox_CK_3.TabStop = False
        Me.PictureBox_CK_3.Visible = False
        '
        'PictureBox_CK_2
        '
        Me.PictureBox_CK_2.Image = CType(resources.GetObject("PictureBox_CK_2.Image"), System.Drawing.Image)
        Me.PictureBox_CK_2.Location = New System.Drawing.Point(137, 114)
        Me.PictureBox_CK_2.Name = "PictureBox_CK_2"
        Me.PictureBox_CK_2.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_CK_2.TabIndex = 1308
        Me.PictureBox_CK_2.TabStop = False
        Me.PictureBox_CK_2.Visible = False
        '
        'PictureBox_CK_1
        '
        Me.PictureBox_CK_1.Image = CType(resources.GetObject("PictureBox_CK_1.Image"), System.Drawing.Image)
        Me.PictureBox_CK_1.Location = New System.Drawing.Point(174, 44)
        Me.PictureBox_CK_1.Name = "PictureBox_CK_1"
        Me.PictureBox_CK_1.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_CK_1.TabIndex = 1307
        Me.PictureBox_CK_1.TabStop = False
        Me.PictureBox_CK_1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(70, 247)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 17)
        Me.Label6.TabIndex = 1330
        Me.Label6.Text = "mmHg"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Purple
        Me.Label14.Location = New System.Drawing.Point(216, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 11)
        Me.Label14.TabIndex = 1332
        Me.Label14.Text = "2"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Purple
        Me.Label15.Location = New System.Drawing.Point(182, 248)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(59, 17)
        Me.Label15.TabIndex = 1331
        Me.Label15.Text = "mmH  O"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(9, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(171, 28)
        Me.Label9.TabIndex = 1333
        Me.Label9.Text = "Ps = Pbar + Pg / 13.6"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Purple
        Me.Label13.Location = New System.Drawing.Point(133, 189)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(39, 17)
        Me.Label13.TabIndex = 1334
        Me.Label13.Text = "(Pg)"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_Baro_In
        '
        Me.TextBox_Baro_In.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_In.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Baro_In.Location = New System.Drawing.Point(12, 210)
        Me.TextBox_Baro_In.Name = "TextBox_Baro_In"
        Me.TextBox_Baro_In.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_Baro_In.TabIndex = 1335
        Me.TextBox_Baro_In.Text = "29.92"
        Me.TextBox_Baro_In.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Baro_mm
        '
        Me.TextBox_Baro_mm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_mm.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Baro_mm.Location = New System.Drawing.Point(12, 243)
        Me.TextBox_Baro_mm.Name = "TextBox_Baro_mm"
        Me.TextBox_Baro_mm.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_Baro_mm.TabIndex = 1337
        Me.TextBox_Baro_mm.Text = "1000"
        Me.TextBox_Baro_mm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Baro_mb
        '
        Me.TextBox_Baro_mb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Baro_mb.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Baro_mb.Location = New System.Drawing.Point(12, 278)
        Me.TextBox_Baro_mb.Name = "TextBox_Baro_mb"
        Me.TextBox_Baro_mb.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_Baro_mb.TabIndex = 1338
        Me.TextBox_Baro_mb.Text = "29.92"
        Me.TextBox_Baro_mb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_P_in
        '
        Me.TextBox_Del_P_in.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_in.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_Del_P_in.Location = New System.Drawing.Point(123, 210)
        Me.TextBox_Del_P_in.Name = "TextBox_Del_P_in"
        Me.TextBox_Del_P_in.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_Del_P_in.TabIndex = 1339
        Me.TextBox_Del_P_in.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_P_mm
        '
        Me.TextBox_Del_P_mm.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_mm.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_Del_P_mm.Location = New System.Drawing.Point(123, 241)
        Me.TextBox_Del_P_mm.Name = "TextBox_Del_P_mm"
        Me.TextBox_Del_P_mm.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_Del_P_mm.TabIndex = 1340
        Me.TextBox_Del_P_mm.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox_Del_P_mb
        '
        Me.TextBox_Del_P_mb.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_mb.ForeColor = System.Drawing.Color.Purple
        Me.TextBox_Del_P_mb.Location = New System.Drawing.Point(123, 273)
        Me.TextBox_Del_P_mb.Name = "TextBox_Del_P_mb"
        Me.TextBox_Del_P_mb.Size = New System.Drawing.Size(57, 26)
        Me.TextBox_Del_P_mb.TabIndex = 1341
        Me.TextBox_Del_P_mb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Saving_Msg
        '
        Me.Label_Saving_Msg.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Saving_Msg.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Saving_Msg.ForeColor = System.Drawing.Color.Green
        Me.Label_Saving_Msg.Location = New System.Drawing.Point(230, 318)
        Me.Label_Saving_Msg.Name = "Label_Saving_Msg"
        Me.Label_Saving_Msg.Size = New System.Drawing.Size(390, 25)
        Me.Label_Saving_Msg.TabIndex = 1342
        Me.Label_Saving_Msg.Text = ">>> Saving to console - Please Wait..."
        Me.Label_Saving_Msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Saving_Msg.Visible = False
        '
        'Stack_Pressure
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Stack
        Me.ClientSize = New System.Drawing.Size(616, 374)
        Me.Controls.Add(Me.Label_Saving_Msg)
        Me.Controls.Add(Me.TextBox_Del_P_mb)
        Me.Controls.Add(Me.TextBox_Del_P_mm)
        Me.Controls.Add(Me.TextBox_Del_P_in)
        Me.Controls.Add(Me.TextBox_Baro_mb)
        Me.Controls.Add(Me.TextBox_Baro_mm)
        Me.Controls.Add(Me.TextBox_Baro_In)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Panel_Stack_Pressure)
        Me.Controls.Add(Me.Label_Complete)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox_CK_4)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Button_Redo)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.PictureBox_CK_3)
        Me.Controls.Add(Me.PictureBox_CK_2)
        Me.Controls.Add(Me.PictureBox_CK_1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Label_Delta_P_Unit)
        Me.Controls.Add(Me.Label_Delta_P_)
        Me.Controls.Add(Me.Label_Current_Traverse_Pt)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Stack_Pressure"
        Me.Panel_Stack_Pressure.ResumeLayout(False)
        Me.Panel_Stack_Pressure.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox_CK_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CK_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CK_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CK_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button_Accept As System.Windows.Forms.Button
    Friend WithEvents Label_Num_4 As System.Windows.Forms.Label
    Friend WithEvents Label_Text_4 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel_Stack_Pressure As System.Windows.Forms.Panel
    Friend WithEvents Button_Trans_2_Method2 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label_PS_mb As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label_PS_in As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_Complete As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_CK_4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents Button_Redo As System.Windows.Forms.Button
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label_Text_2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox_CK_3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_CK_2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_CK_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label_Text_1b As System.Windows.Forms.Label
    Friend WithEvents Button_3 As System.Windows.Forms.Button
    Friend WithEvents Label_Num_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Text_3 As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_P_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_P_ As System.Windows.Forms.Label
    Friend WithEvents Label_Current_Traverse_Pt As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button_2 As System.Windows.Forms.Button
    Friend WithEvents Label_Num_2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label_Text_1 As System.Windows.Forms.Label
    Friend WithEvents Button_1 As System.Windows.Forms.Button
    Friend WithEvents Label_Num_1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_PS_mm As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Baro_In As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Baro_mm As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Baro_mb As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_P_in As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_P_mm As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Del_P_mb As System.Windows.Forms.TextBox
    Friend WithEvents Label_Saving_Msg As System.Windows.Forms.Label
End Class
