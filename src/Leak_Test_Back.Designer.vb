<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Leak_Test_Back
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
        Me.Label_Testing = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.ProgressBar_Time = New System.Windows.Forms.ProgressBar()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label_Del_P_Lock = New System.Windows.Forms.Label()
        Me.Label_Hi = New System.Windows.Forms.Label()
        Me.Label_Lo = New System.Windows.Forms.Label()
        Me.ProgressBar_Good = New System.Windows.Forms.ProgressBar()
        Me.Label_Prog_Range = New System.Windows.Forms.Label()
        Me.Label_Time = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button_Test_1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_Notes = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel_Ranges = New System.Windows.Forms.Panel()
        Me.TextBox_Holding_Time = New System.Windows.Forms.TextBox()
        Me.TextBox_Drift_Allowed = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label_Delta_H = New System.Windows.Forms.Label()
        Me.Label_Delta_H_Unit = New System.Windows.Forms.Label()
        Me.Label_Delta_H_ = New System.Windows.Forms.Label()
        Me.Label_Current_Traverse_Pt = New System.Windows.Forms.Label()
        Me.Label_Passed = New System.Windows.Forms.Label()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Redo = New System.Windows.Forms.Button()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.PictureBox_Stopper = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CK_2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_CK_1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Saving = New System.Windows.Forms.Label()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_Ranges.SuspendLayout()
        CType(Me.PictureBox_Stopper, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CK_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_CK_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label_Testing
        '
        Me.Label_Testing.BackColor = System.Drawing.Color.Yellow
        Me.Label_Testing.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Testing.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Testing.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Testing.Location = New System.Drawing.Point(82, 128)
        Me.Label_Testing.Name = "Label_Testing"
        Me.Label_Testing.Size = New System.Drawing.Size(86, 20)
        Me.Label_Testing.TabIndex = 1299
        Me.Label_Testing.Text = "Testing...."
        Me.Label_Testing.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Testing.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 600
        '
        'TrackBar1
        '
        Me.TrackBar1.LargeChange = 10
        Me.TrackBar1.Location = New System.Drawing.Point(10, 40)
        Me.TrackBar1.Maximum = 100
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(139, 45)
        Me.TrackBar1.TabIndex = 1272
        Me.TrackBar1.TickFrequency = 10
        Me.TrackBar1.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        Me.TrackBar1.Value = 50
        '
        'ProgressBar_Time
        '
        Me.ProgressBar_Time.Location = New System.Drawing.Point(17, 97)
        Me.ProgressBar_Time.Name = "ProgressBar_Time"
        Me.ProgressBar_Time.Size = New System.Drawing.Size(123, 8)
        Me.ProgressBar_Time.TabIndex = 1271
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label_Del_P_Lock)
        Me.Panel4.Controls.Add(Me.Label_Hi)
        Me.Panel4.Controls.Add(Me.Label_Lo)
        Me.Panel4.Controls.Add(Me.ProgressBar_Good)
        Me.Panel4.Controls.Add(Me.Label_Prog_Range)
        Me.Panel4.Controls.Add(Me.Label_Time)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.ProgressBar_Time)
        Me.Panel4.Controls.Add(Me.TrackBar1)
        Me.Panel4.Enabled = False
        Me.Panel4.Location = New System.Drawing.Point(12, 160)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(156, 114)
        Me.Panel4.TabIndex = 1298
        '
        'Label_Del_P_Lock
        '
        Me.Label_Del_P_Lock.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Lock.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Lock.Location = New System.Drawing.Point(60, 18)
        Me.Label_Del_P_Lock.Name = "Label_Del_P_Lock"
        Me.Label_Del_P_Lock.Size = New System.Drawing.Size(39, 18)
        Me.Label_Del_P_Lock.TabIndex = 1283
        Me.Label_Del_P_Lock.Text = "1.25"
        Me.Label_Del_P_Lock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Del_P_Lock.Visible = False
        '
        'Label_Hi
        '
        Me.Label_Hi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Hi.ForeColor = System.Drawing.Color.Green
        Me.Label_Hi.Location = New System.Drawing.Point(106, 18)
        Me.Label_Hi.Name = "Label_Hi"
        Me.Label_Hi.Size = New System.Drawing.Size(39, 18)
        Me.Label_Hi.TabIndex = 1282
        Me.Label_Hi.Text = "1.25"
        Me.Label_Hi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Hi.Visible = False
        '
        'Label_Lo
        '
        Me.Label_Lo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Lo.ForeColor = System.Drawing.Color.Green
        Me.Label_Lo.Location = New System.Drawing.Point(15, 19)
        Me.Label_Lo.Name = "Label_Lo"
        Me.Label_Lo.Size = New System.Drawing.Size(39, 18)
        Me.Label_Lo.TabIndex = 1281
        Me.Label_Lo.Text = "1.25"
        Me.Label_Lo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Lo.Visible = False
        '
        'ProgressBar_Good
        '
        Me.ProgressBar_Good.Location = New System.Drawing.Point(35, 40)
        Me.ProgressBar_Good.Name = "ProgressBar_Good"
        Me.ProgressBar_Good.Size = New System.Drawing.Size(90, 5)
        Me.ProgressBar_Good.TabIndex = 1275
        Me.ProgressBar_Good.Value = 100
        '
        'Label_Prog_Range
        '
        Me.Label_Prog_Range.BackColor = System.Drawing.Color.Red
        Me.Label_Prog_Range.Enabled = False
        Me.Label_Prog_Range.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Prog_Range.ForeColor = System.Drawing.Color.Black
        Me.Label_Prog_Range.Location = New System.Drawing.Point(14, 41)
        Me.Label_Prog_Range.Name = "Label_Prog_Range"
        Me.Label_Prog_Range.Size = New System.Drawing.Size(130, 3)
        Me.Label_Prog_Range.TabIndex = 1281
        Me.Label_Prog_Range.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Time
        '
        Me.Label_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Time.Location = New System.Drawing.Point(31, 77)
        Me.Label_Time.Name = "Label_Time"
        Me.Label_Time.Size = New System.Drawing.Size(95, 18)
        Me.Label_Time.TabIndex = 1274
        Me.Label_Time.Text = "Time: 15"
        Me.Label_Time.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(63, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(35, 18)
        Me.Label13.TabIndex = 1273
        Me.Label13.Text = "Drift"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Button_Test_1)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Enabled = False
        Me.Panel2.Location = New System.Drawing.Point(325, 149)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(388, 59)
        Me.Panel2.TabIndex = 1296
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(70, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 18)
        Me.Label8.TabIndex = 1261
        Me.Label8.Text = "pressure"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_Test_1
        '
        Me.Button_Test_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Test_1.Location = New System.Drawing.Point(333, 13)
        Me.Button_Test_1.Name = "Button_Test_1"
        Me.Button_Test_1.Size = New System.Drawing.Size(55, 26)
        Me.Button_Test_1.TabIndex = 989
        Me.Button_Test_1.Text = "Test"
        Me.Button_Test_1.UseVisualStyleBackColor = True
        Me.Button_Test_1.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(4, 2)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(22, 18)
        Me.Label3.TabIndex = 811
        Me.Label3.Text = "2."
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(22, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 61)
        Me.Label1.TabIndex = 809
        Me.Label1.Text = "On the pressure side of the Delta_H, apply between 3 to 4 inces of water (750 to " & _
    "1000 Pa or 76 -101 mmH2O) pressure."
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Button_Start)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label_Notes)
        Me.Panel1.Location = New System.Drawing.Point(324, 79)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 43)
        Me.Panel1.TabIndex = 1295
        '
        'Button_Start
        '
        Me.Button_Start.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Start.Location = New System.Drawing.Point(335, 11)
        Me.Button_Start.Name = "Button_Start"
        Me.Button_Start.Size = New System.Drawing.Size(55, 26)
        Me.Button_Start.TabIndex = 988
        Me.Button_Start.Text = "Next"
        Me.Button_Start.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 18)
        Me.Label2.TabIndex = 810
        Me.Label2.Text = "1."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Notes
        '
        Me.Label_Notes.AutoSize = True
        Me.Label_Notes.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Notes.ForeColor = System.Drawing.Color.Black
        Me.Label_Notes.Location = New System.Drawing.Point(23, 14)
        Me.Label_Notes.Name = "Label_Notes"
        Me.Label_Notes.Size = New System.Drawing.Size(302, 18)
        Me.Label_Notes.TabIndex = 808
        Me.Label_Notes.Text = "Insert stopper at the exit point of the console."
        Me.Label_Notes.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(161, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 18)
        Me.Label11.TabIndex = 1268
        Me.Label11.Text = "(0.1 - 2%)"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_Ranges
        '
        Me.Panel_Ranges.Controls.Add(Me.Label11)
        Me.Panel_Ranges.Controls.Add(Me.TextBox_Holding_Time)
        Me.Panel_Ranges.Controls.Add(Me.TextBox_Drift_Allowed)
        Me.Panel_Ranges.Controls.Add(Me.Label7)
        Me.Panel_Ranges.Controls.Add(Me.Label6)
        Me.Panel_Ranges.Controls.Add(Me.Label10)
        Me.Panel_Ranges.Location = New System.Drawing.Point(75, 20)
        Me.Panel_Ranges.Name = "Panel_Ranges"
        Me.Panel_Ranges.Size = New System.Drawing.Size(518, 35)
        Me.Panel_Ranges.TabIndex = 1294
        '
        'TextBox_Holding_Time
        '
        Me.TextBox_Holding_Time.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Holding_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Holding_Time.Location = New System.Drawing.Point(378, 5)
        Me.TextBox_Holding_Time.Name = "TextBox_Holding_Time"
        Me.TextBox_Holding_Time.Size = New System.Drawing.Size(37, 24)
        Me.TextBox_Holding_Time.TabIndex = 1266
        Me.TextBox_Holding_Time.Text = "15"
        '
        'TextBox_Drift_Allowed
        '
        Me.TextBox_Drift_Allowed.BackColor = System.Drawing.SystemColors.Info
        Me.TextBox_Drift_Allowed.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Drift_Allowed.Location = New System.Drawing.Point(118, 6)
        Me.TextBox_Drift_Allowed.Name = "TextBox_Drift_Allowed"
        Me.TextBox_Drift_Allowed.Size = New System.Drawing.Size(37, 24)
        Me.TextBox_Drift_Allowed.TabIndex = 1265
        Me.TextBox_Drift_Allowed.Text = "1"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(21, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 18)
        Me.Label7.TabIndex = 1264
        Me.Label7.Text = "Drift Allowed:"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(277, 10)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(99, 18)
        Me.Label6.TabIndex = 1263
        Me.Label6.Text = "Holding Time:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(420, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 18)
        Me.Label10.TabIndex = 1267
        Me.Label10.Text = "(15 - 60 sec.)"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delta_H
        '
        Me.Label_Delta_H.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Delta_H.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_H.Location = New System.Drawing.Point(158, 247)
        Me.Label_Delta_H.Name = "Label_Delta_H"
        Me.Label_Delta_H.Size = New System.Drawing.Size(64, 26)
        Me.Label_Delta_H.TabIndex = 1285
        Me.Label_Delta_H.Text = "0"
        Me.Label_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Delta_H_Unit
        '
        Me.Label_Delta_H_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_H_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_Unit.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_H_Unit.Location = New System.Drawing.Point(159, 228)
        Me.Label_Delta_H_Unit.Name = "Label_Delta_H_Unit"
        Me.Label_Delta_H_Unit.Size = New System.Drawing.Size(64, 20)
        Me.Label_Delta_H_Unit.TabIndex = 1287
        Me.Label_Delta_H_Unit.Text = "(Inch)"
        Me.Label_Delta_H_Unit.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label_Delta_H_
        '
        Me.Label_Delta_H_.BackColor = System.Drawing.Color.Transparent
        Me.Label_Delta_H_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Delta_H_.ForeColor = System.Drawing.Color.DarkGreen
        Me.Label_Delta_H_.Location = New System.Drawing.Point(153, 209)
        Me.Label_Delta_H_.Name = "Label_Delta_H_"
        Me.Label_Delta_H_.Size = New System.Drawing.Size(70, 20)
        Me.Label_Delta_H_.TabIndex = 1286
        Me.Label_Delta_H_.Text = "Delta-H"
        Me.Label_Delta_H_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Current_Traverse_Pt
        '
        Me.Label_Current_Traverse_Pt.BackColor = System.Drawing.Color.Transparent
        Me.Label_Current_Traverse_Pt.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Current_Traverse_Pt.Location = New System.Drawing.Point(206, -3)
        Me.Label_Current_Traverse_Pt.Name = "Label_Current_Traverse_Pt"
        Me.Label_Current_Traverse_Pt.Size = New System.Drawing.Size(240, 24)
        Me.Label_Current_Traverse_Pt.TabIndex = 1284
        Me.Label_Current_Traverse_Pt.Text = "Back Leak Test"
        Me.Label_Current_Traverse_Pt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Passed
        '
        Me.Label_Passed.BackColor = System.Drawing.Color.Green
        Me.Label_Passed.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Passed.ForeColor = System.Drawing.Color.White
        Me.Label_Passed.Location = New System.Drawing.Point(329, 287)
        Me.Label_Passed.Name = "Label_Passed"
        Me.Label_Passed.Size = New System.Drawing.Size(197, 26)
        Me.Label_Passed.TabIndex = 1300
        Me.Label_Passed.Text = "Back Leak Test PASSED"
        Me.Label_Passed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Passed.Visible = False
        '
        'Button_Save
        '
        Me.Button_Save.Enabled = False
        Me.Button_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Save.Location = New System.Drawing.Point(535, 287)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(94, 26)
        Me.Button_Save.TabIndex = 1288
        Me.Button_Save.Text = "Save / Exit"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'Button_Redo
        '
        Me.Button_Redo.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Redo.Location = New System.Drawing.Point(659, 12)
        Me.Button_Redo.Name = "Button_Redo"
        Me.Button_Redo.Size = New System.Drawing.Size(55, 26)
        Me.Button_Redo.TabIndex = 1293
        Me.Button_Redo.Text = "Redo"
        Me.Button_Redo.UseVisualStyleBackColor = True
        Me.Button_Redo.Visible = False
        '
        'Button_Exit
        '
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.Location = New System.Drawing.Point(638, 287)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(74, 26)
        Me.Button_Exit.TabIndex = 1289
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'PictureBox_Stopper
        '
        Me.PictureBox_Stopper.InitialImage = Nothing
        Me.PictureBox_Stopper.Location = New System.Drawing.Point(22, 85)
        Me.PictureBox_Stopper.Name = "PictureBox_Stopper"
        Me.PictureBox_Stopper.Size = New System.Drawing.Size(23, 27)
        Me.PictureBox_Stopper.TabIndex = 1302
        Me.PictureBox_Stopper.TabStop = False
        '
        'PictureBox_CK_2
        '
        Me.PictureBox_CK_2.Image = My.Resources.Resources.Check_White
        Me.PictureBox_CK_2.Location = New System.Drawing.Point(308, 147)
        Me.PictureBox_CK_2.Name = "PictureBox_CK_2"
        Me.PictureBox_CK_2.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_CK_2.TabIndex = 1292
        Me.PictureBox_CK_2.TabStop = False
        Me.PictureBox_CK_2.Visible = False
        '
        'PictureBox_CK_1
        '
        Me.PictureBox_CK_1.Image = My.Resources.Resources.Check_White
        Me.PictureBox_CK_1.Location = New System.Drawing.Point(308, 90)
        Me.PictureBox_CK_1.Name = "PictureBox_CK_1"
        Me.PictureBox_CK_1.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox_CK_1.TabIndex = 1291
        Me.PictureBox_CK_1.TabStop = False
        Me.PictureBox_CK_1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(8, 61)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(287, 223)
        Me.PictureBox1.TabIndex = 1283
        Me.PictureBox1.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 200
        '
        'Label_Saving
        '
        Me.Label_Saving.AutoSize = True
        Me.Label_Saving.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Saving.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Saving.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Saving.ForeColor = System.Drawing.Color.Green
        Me.Label_Saving.Location = New System.Drawing.Point(561, 257)
        Me.Label_Saving.Name = "Label_Saving"
        Me.Label_Saving.Size = New System.Drawing.Size(130, 20)
        Me.Label_Saving.TabIndex = 1303
        Me.Label_Saving.Text = ">>> Saving <<<"
        Me.Label_Saving.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Saving.Visible = False
        '
        'Leak_Test_Back
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(720, 324)
        Me.Controls.Add(Me.Label_Saving)
        Me.Controls.Add(Me.Label_Delta_H)
        Me.Controls.Add(Me.Label_Delta_H_Unit)
        Me.Controls.Add(Me.Label_Delta_H_)
        Me.Controls.Add(Me.PictureBox_Stopper)
        Me.Controls.Add(Me.Label_Passed)
        Me.Controls.Add(Me.Label_Testing)
        Me.Controls.Add(Me.PictureBox_CK_2)
        Me.Controls.Add(Me.PictureBox_CK_1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel_Ranges)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label_Current_Traverse_Pt)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Button_Redo)
        Me.Controls.Add(Me.Button_Exit)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Leak_Test_Back"
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_Ranges.ResumeLayout(False)
        Me.Panel_Ranges.PerformLayout()
        CType(Me.PictureBox_Stopper, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CK_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_CK_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_Testing As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents PictureBox_CK_2 As System.Windows.Forms.PictureBox
    Friend WithEvents ProgressBar_Time As System.Windows.Forms.ProgressBar
    Friend WithEvents PictureBox_CK_1 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label_Del_P_Lock As System.Windows.Forms.Label
    Friend WithEvents Label_Hi As System.Windows.Forms.Label
    Friend WithEvents Label_Lo As System.Windows.Forms.Label
    Friend WithEvents ProgressBar_Good As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Prog_Range As System.Windows.Forms.Label
    Friend WithEvents Label_Time As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button_Test_1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button_Start As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_Notes As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel_Ranges As System.Windows.Forms.Panel
    Friend WithEvents TextBox_Holding_Time As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Drift_Allowed As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label_Delta_H As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_H_Unit As System.Windows.Forms.Label
    Friend WithEvents Label_Delta_H_ As System.Windows.Forms.Label
    Friend WithEvents Label_Current_Traverse_Pt As System.Windows.Forms.Label
    Friend WithEvents Label_Passed As System.Windows.Forms.Label
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Redo As System.Windows.Forms.Button
    Friend WithEvents Button_Exit As System.Windows.Forms.Button
    Friend WithEvents PictureBox_Stopper As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Label_Saving As System.Windows.Forms.Label
End Class
