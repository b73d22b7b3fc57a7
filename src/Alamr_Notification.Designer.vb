Partial Class Alamr_Notification
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Mail_Server_Add = New System.Windows.Forms.TextBox()
        Me.TextBox_From = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox_Subject = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox_Email_1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox_TM_Phone_1 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CheckBox_Text_Msg_En_1 = New System.Windows.Forms.CheckBox()
        Me.RadioButton_T_1_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_1_5 = New System.Windows.Forms.RadioButton()
        Me.Button_Text_Msg_1 = New System.Windows.Forms.Button()
        Me.RadioButton_T_1_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_1_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_1_1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.CheckBox_Text_Msg_En_2 = New System.Windows.Forms.CheckBox()
        Me.RadioButton_T_2_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_2_5 = New System.Windows.Forms.RadioButton()
        Me.Button_Text_Msg_2 = New System.Windows.Forms.Button()
        Me.RadioButton_T_2_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_2_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_2_1 = New System.Windows.Forms.RadioButton()
        Me.TextBox_TM_Phone_2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button_E1 = New System.Windows.Forms.Button()
        Me.CheckBox_Email_En_1 = New System.Windows.Forms.CheckBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CheckBox_Email_En_2 = New System.Windows.Forms.CheckBox()
        Me.Button_E2 = New System.Windows.Forms.Button()
        Me.TextBox_Email_2 = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.CheckBox_Email_En_5 = New System.Windows.Forms.CheckBox()
        Me.Button_E5 = New System.Windows.Forms.Button()
        Me.TextBox_Email_5 = New System.Windows.Forms.TextBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.CheckBox_Email_En_6 = New System.Windows.Forms.CheckBox()
        Me.Button_E6 = New System.Windows.Forms.Button()
        Me.TextBox_Email_6 = New System.Windows.Forms.TextBox()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.CheckBox_Email_En_3 = New System.Windows.Forms.CheckBox()
        Me.Button_E3 = New System.Windows.Forms.Button()
        Me.TextBox_Email_3 = New System.Windows.Forms.TextBox()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.CheckBox_Email_En_4 = New System.Windows.Forms.CheckBox()
        Me.Button_E4 = New System.Windows.Forms.Button()
        Me.TextBox_Email_4 = New System.Windows.Forms.TextBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.CheckBox_Text_Msg_En_5 = New System.Windows.Forms.CheckBox()
        Me.RadioButton_T_5_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_5_5 = New System.Windows.Forms.RadioButton()
        Me.Button_Text_Msg_5 = New System.Windows.Forms.Button()
        Me.RadioButton_T_5_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_5_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_5_1 = New System.Windows.Forms.RadioButton()
        Me.TextBox_TM_Phone_5 = New System.Windows.Forms.TextBox()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.CheckBox_Text_Msg_En_6 = New System.Windows.Forms.CheckBox()
        Me.RadioButton_T_6_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_6_5 = New System.Windows.Forms.RadioButton()
        Me.Button_Text_Msg_6 = New System.Windows.Forms.Button()
        Me.RadioButton_T_6_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_6_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_6_1 = New System.Windows.Forms.RadioButton()
        Me.TextBox_TM_Phone_6 = New System.Windows.Forms.TextBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.CheckBox_Text_Msg_En_3 = New System.Windows.Forms.CheckBox()
        Me.RadioButton_T_3_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_3_5 = New System.Windows.Forms.RadioButton()
        Me.Button_Text_Msg_3 = New System.Windows.Forms.Button()
        Me.RadioButton_T_3_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_3_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_3_1 = New System.Windows.Forms.RadioButton()
        Me.TextBox_TM_Phone_3 = New System.Windows.Forms.TextBox()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.CheckBox_Text_Msg_En_4 = New System.Windows.Forms.CheckBox()
        Me.RadioButton_T_4_4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_4_5 = New System.Windows.Forms.RadioButton()
        Me.Button_Text_Msg_4 = New System.Windows.Forms.Button()
        Me.RadioButton_T_4_3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_4_2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_T_4_1 = New System.Windows.Forms.RadioButton()
        Me.TextBox_TM_Phone_4 = New System.Windows.Forms.TextBox()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TextBox_Port = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox_User_Name = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox_Password = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Button_Exit = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Address"
        '
        'TextBox_Mail_Server_Add
        '
        Me.TextBox_Mail_Server_Add.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Mail_Server_Add.Location = New System.Drawing.Point(91, 13)
        Me.TextBox_Mail_Server_Add.Name = "TextBox_Mail_Server_Add"
        Me.TextBox_Mail_Server_Add.Size = New System.Drawing.Size(222, 23)
        Me.TextBox_Mail_Server_Add.TabIndex = 1
        Me.TextBox_Mail_Server_Add.Text = "192.168.11.3"
        '
        'TextBox_From
        '
        Me.TextBox_From.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_From.Location = New System.Drawing.Point(91, 74)
        Me.TextBox_From.Name = "TextBox_From"
        Me.TextBox_From.Size = New System.Drawing.Size(306, 23)
        Me.TextBox_From.TabIndex = 6
        Me.TextBox_From.Text = "alerts@sample-co.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(32, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = """From:"""
        '
        'TextBox_Subject
        '
        Me.TextBox_Subject.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Subject.Location = New System.Drawing.Point(91, 102)
        Me.TextBox_Subject.Name = "TextBox_Subject"
        Me.TextBox_Subject.Size = New System.Drawing.Size(306, 23)
        Me.TextBox_Subject.TabIndex = 8
        Me.TextBox_Subject.Text = "Auto_5 Alert"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(18, 105)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(69, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = """Subject:"""
        '
        'TextBox_Email_1
        '
        Me.TextBox_Email_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email_1.Location = New System.Drawing.Point(7, 4)
        Me.TextBox_Email_1.Name = "TextBox_Email_1"
        Me.TextBox_Email_1.Size = New System.Drawing.Size(344, 24)
        Me.TextBox_Email_1.TabIndex = 12
        Me.TextBox_Email_1.Text = "operator@sample-co.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 16)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Email Address"
        '
        'TextBox_TM_Phone_1
        '
        Me.TextBox_TM_Phone_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_Phone_1.Location = New System.Drawing.Point(9, 4)
        Me.TextBox_TM_Phone_1.Name = "TextBox_TM_Phone_1"
        Me.TextBox_TM_Phone_1.Size = New System.Drawing.Size(129, 24)
        Me.TextBox_TM_Phone_1.TabIndex = 18
        Me.TextBox_TM_Phone_1.Text = "555-010-0100"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.PaleGreen
        Me.Panel1.Controls.Add(Me.CheckBox_Text_Msg_En_1)
        Me.Panel1.Controls.Add(Me.RadioButton_T_1_4)
        Me.Panel1.Controls.Add(Me.RadioButton_T_1_5)
        Me.Panel1.Controls.Add(Me.Button_Text_Msg_1)
        Me.Panel1.Controls.Add(Me.RadioButton_T_1_3)
        Me.Panel1.Controls.Add(Me.RadioButton_T_1_2)
        Me.Panel1.Controls.Add(Me.RadioButton_T_1_1)
        Me.Panel1.Controls.Add(Me.TextBox_TM_Phone_1)
        Me.Panel1.Location = New System.Drawing.Point(11, 44)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 32)
        Me.Panel1.TabIndex = 19
        '
        'CheckBox_Text_Msg_En_1
        '
        Me.CheckBox_Text_Msg_En_1.AutoSize = True
        Me.CheckBox_Text_Msg_En_1.Location = New System.Drawing.Point(460, 8)
        Me.CheckBox_Text_Msg_En_1.Name = "CheckBox_Text_Msg_En_1"
        Me.CheckBox_Text_Msg_En_1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Text_Msg_En_1.TabIndex = 29
        Me.CheckBox_Text_Msg_En_1.UseVisualStyleBackColor = True
        '
        'RadioButton_T_1_4
        '
        Me.RadioButton_T_1_4.AutoSize = True
        Me.RadioButton_T_1_4.Location = New System.Drawing.Point(336, 8)
        Me.RadioButton_T_1_4.Name = "RadioButton_T_1_4"
        Me.RadioButton_T_1_4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_1_4.TabIndex = 23
        Me.RadioButton_T_1_4.TabStop = True
        Me.RadioButton_T_1_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_1_5
        '
        Me.RadioButton_T_1_5.AutoSize = True
        Me.RadioButton_T_1_5.Location = New System.Drawing.Point(396, 8)
        Me.RadioButton_T_1_5.Name = "RadioButton_T_1_5"
        Me.RadioButton_T_1_5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_1_5.TabIndex = 22
        Me.RadioButton_T_1_5.TabStop = True
        Me.RadioButton_T_1_5.UseVisualStyleBackColor = True
        '
        'Button_Text_Msg_1
        '
        Me.Button_Text_Msg_1.Location = New System.Drawing.Point(510, 3)
        Me.Button_Text_Msg_1.Name = "Button_Text_Msg_1"
        Me.Button_Text_Msg_1.Size = New System.Drawing.Size(27, 23)
        Me.Button_Text_Msg_1.TabIndex = 20
        Me.Button_Text_Msg_1.Text = "T\"
        Me.Button_Text_Msg_1.UseVisualStyleBackColor = True
        '
        'RadioButton_T_1_3
        '
        Me.RadioButton_T_1_3.AutoSize = True
        Me.RadioButton_T_1_3.Location = New System.Drawing.Point(277, 8)
        Me.RadioButton_T_1_3.Name = "RadioButton_T_1_3"
        Me.RadioButton_T_1_3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_1_3.TabIndex = 21
        Me.RadioButton_T_1_3.TabStop = True
        Me.RadioButton_T_1_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_1_2
        '
        Me.RadioButton_T_1_2.AutoSize = True
        Me.RadioButton_T_1_2.Location = New System.Drawing.Point(218, 8)
        Me.RadioButton_T_1_2.Name = "RadioButton_T_1_2"
        Me.RadioButton_T_1_2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_1_2.TabIndex = 20
        Me.RadioButton_T_1_2.TabStop = True
        Me.RadioButton_T_1_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_1_1
        '
        Me.RadioButton_T_1_1.AutoSize = True
        Me.RadioButton_T_1_1.Location = New System.Drawing.Point(162, 8)
        Me.RadioButton_T_1_1.Name = "RadioButton_T_1_1"
        Me.RadioButton_T_1_1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_1_1.TabIndex = 19
        Me.RadioButton_T_1_1.TabStop = True
        Me.RadioButton_T_1_1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(518, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 23)
        Me.Label5.TabIndex = 21
        Me.Label5.Text = "Msg"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(147, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 17)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "Verizon"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(214, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 17)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "AT_T"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(273, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(45, 17)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Sprint"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(328, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(47, 17)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "Nextel"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(382, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 17)
        Me.Label10.TabIndex = 26
        Me.Label10.Text = "T-Mobile"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(451, 23)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(58, 17)
        Me.Label11.TabIndex = 28
        Me.Label11.Text = "Enable"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Honeydew
        Me.Panel2.Controls.Add(Me.CheckBox_Text_Msg_En_2)
        Me.Panel2.Controls.Add(Me.RadioButton_T_2_4)
        Me.Panel2.Controls.Add(Me.RadioButton_T_2_5)
        Me.Panel2.Controls.Add(Me.Button_Text_Msg_2)
        Me.Panel2.Controls.Add(Me.RadioButton_T_2_3)
        Me.Panel2.Controls.Add(Me.RadioButton_T_2_2)
        Me.Panel2.Controls.Add(Me.RadioButton_T_2_1)
        Me.Panel2.Controls.Add(Me.TextBox_TM_Phone_2)
        Me.Panel2.Location = New System.Drawing.Point(11, 76)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(548, 32)
        Me.Panel2.TabIndex = 29
        '
        'CheckBox_Text_Msg_En_2
        '
        Me.CheckBox_Text_Msg_En_2.AutoSize = True
        Me.CheckBox_Text_Msg_En_2.Location = New System.Drawing.Point(460, 8)
        Me.CheckBox_Text_Msg_En_2.Name = "CheckBox_Text_Msg_En_2"
        Me.CheckBox_Text_Msg_En_2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Text_Msg_En_2.TabIndex = 29
        Me.CheckBox_Text_Msg_En_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_2_4
        '
        Me.RadioButton_T_2_4.AutoSize = True
        Me.RadioButton_T_2_4.Location = New System.Drawing.Point(336, 8)
        Me.RadioButton_T_2_4.Name = "RadioButton_T_2_4"
        Me.RadioButton_T_2_4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_2_4.TabIndex = 23
        Me.RadioButton_T_2_4.TabStop = True
        Me.RadioButton_T_2_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_2_5
        '
        Me.RadioButton_T_2_5.AutoSize = True
        Me.RadioButton_T_2_5.Location = New System.Drawing.Point(396, 8)
        Me.RadioButton_T_2_5.Name = "RadioButton_T_2_5"
        Me.RadioButton_T_2_5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_2_5.TabIndex = 22
        Me.RadioButton_T_2_5.TabStop = True
        Me.RadioButton_T_2_5.UseVisualStyleBackColor = True
        '
        'Button_Text_Msg_2
        '
        Me.Button_Text_Msg_2.Location = New System.Drawing.Point(510, 3)
        Me.Button_Text_Msg_2.Name = "Button_Text_Msg_2"
        Me.Button_Text_Msg_2.Size = New System.Drawing.Size(27, 23)
        Me.Button_Text_Msg_2.TabIndex = 20
        Me.Button_Text_Msg_2.Text = "T\"
        Me.Button_Text_Msg_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_2_3
        '
        Me.RadioButton_T_2_3.AutoSize = True
        Me.RadioButton_T_2_3.Location = New System.Drawing.Point(277, 8)
        Me.RadioButton_T_2_3.Name = "RadioButton_T_2_3"
        Me.RadioButton_T_2_3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_2_3.TabIndex = 21
        Me.RadioButton_T_2_3.TabStop = True
        Me.RadioButton_T_2_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_2_2
        '
        Me.RadioButton_T_2_2.AutoSize = True
        Me.RadioButton_T_2_2.Location = New System.Drawing.Point(218, 8)
        Me.RadioButton_T_2_2.Name = "RadioButton_T_2_2"
        Me.RadioButton_T_2_2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_2_2.TabIndex = 20
        Me.RadioButton_T_2_2.TabStop = True
        Me.RadioButton_T_2_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_2_1
        '
        Me.RadioButton_T_2_1.AutoSize = True
        Me.RadioButton_T_2_1.Location = New System.Drawing.Point(162, 8)
        Me.RadioButton_T_2_1.Name = "RadioButton_T_2_1"
        Me.RadioButton_T_2_1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_2_1.TabIndex = 19
        Me.RadioButton_T_2_1.TabStop = True
        Me.RadioButton_T_2_1.UseVisualStyleBackColor = True
        '
        'TextBox_TM_Phone_2
        '
        Me.TextBox_TM_Phone_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_Phone_2.Location = New System.Drawing.Point(9, 4)
        Me.TextBox_TM_Phone_2.Name = "TextBox_TM_Phone_2"
        Me.TextBox_TM_Phone_2.Size = New System.Drawing.Size(129, 24)
        Me.TextBox_TM_Phone_2.TabIndex = 18
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(60, 34)
        Me.Label12.TabIndex = 34
        Me.Label12.Text = "Phone Number"
        '
        'Button_E1
        '
        Me.Button_E1.Location = New System.Drawing.Point(410, 6)
        Me.Button_E1.Name = "Button_E1"
        Me.Button_E1.Size = New System.Drawing.Size(27, 23)
        Me.Button_E1.TabIndex = 20
        Me.Button_E1.Text = "T\"
        Me.Button_E1.UseVisualStyleBackColor = True
        '
        'CheckBox_Email_En_1
        '
        Me.CheckBox_Email_En_1.AutoSize = True
        Me.CheckBox_Email_En_1.Location = New System.Drawing.Point(367, 8)
        Me.CheckBox_Email_En_1.Name = "CheckBox_Email_En_1"
        Me.CheckBox_Email_En_1.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Email_En_1.TabIndex = 29
        Me.CheckBox_Email_En_1.UseVisualStyleBackColor = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel7.Controls.Add(Me.CheckBox_Email_En_1)
        Me.Panel7.Controls.Add(Me.Button_E1)
        Me.Panel7.Controls.Add(Me.TextBox_Email_1)
        Me.Panel7.Location = New System.Drawing.Point(15, 44)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(458, 32)
        Me.Panel7.TabIndex = 35
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(359, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 17)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Enable"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(422, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 34)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Test Email"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Azure
        Me.Panel3.Controls.Add(Me.CheckBox_Email_En_2)
        Me.Panel3.Controls.Add(Me.Button_E2)
        Me.Panel3.Controls.Add(Me.TextBox_Email_2)
        Me.Panel3.Location = New System.Drawing.Point(15, 76)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(458, 32)
        Me.Panel3.TabIndex = 38
        '
        'CheckBox_Email_En_2
        '
        Me.CheckBox_Email_En_2.AutoSize = True
        Me.CheckBox_Email_En_2.Location = New System.Drawing.Point(367, 8)
        Me.CheckBox_Email_En_2.Name = "CheckBox_Email_En_2"
        Me.CheckBox_Email_En_2.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Email_En_2.TabIndex = 29
        Me.CheckBox_Email_En_2.UseVisualStyleBackColor = True
        '
        'Button_E2
        '
        Me.Button_E2.Location = New System.Drawing.Point(410, 6)
        Me.Button_E2.Name = "Button_E2"
        Me.Button_E2.Size = New System.Drawing.Size(27, 23)
        Me.Button_E2.TabIndex = 20
        Me.Button_E2.Text = "T\"
        Me.Button_E2.UseVisualStyleBackColor = True
        '
        'TextBox_Email_2
        '
        Me.TextBox_Email_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email_2.Location = New System.Drawing.Point(7, 4)
        Me.TextBox_Email_2.Name = "TextBox_Email_2"
        Me.TextBox_Email_2.Size = New System.Drawing.Size(344, 24)
        Me.TextBox_Email_2.TabIndex = 12
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Panel11)
        Me.Panel4.Controls.Add(Me.Panel12)
        Me.Panel4.Controls.Add(Me.Panel9)
        Me.Panel4.Controls.Add(Me.Panel10)
        Me.Panel4.Controls.Add(Me.Panel7)
        Me.Panel4.Controls.Add(Me.Label2)
        Me.Panel4.Controls.Add(Me.Panel3)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Location = New System.Drawing.Point(12, 174)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(488, 254)
        Me.Panel4.TabIndex = 39
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel11.Controls.Add(Me.CheckBox_Email_En_5)
        Me.Panel11.Controls.Add(Me.Button_E5)
        Me.Panel11.Controls.Add(Me.TextBox_Email_5)
        Me.Panel11.Location = New System.Drawing.Point(15, 172)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(458, 32)
        Me.Panel11.TabIndex = 41
        '
        'CheckBox_Email_En_5
        '
        Me.CheckBox_Email_En_5.AutoSize = True
        Me.CheckBox_Email_En_5.Location = New System.Drawing.Point(367, 8)
        Me.CheckBox_Email_En_5.Name = "CheckBox_Email_En_5"
        Me.CheckBox_Email_En_5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Email_En_5.TabIndex = 29
        Me.CheckBox_Email_En_5.UseVisualStyleBackColor = True
        '
        'Button_E5
        '
        Me.Button_E5.Location = New System.Drawing.Point(410, 6)
        Me.Button_E5.Name = "Button_E5"
        Me.Button_E5.Size = New System.Drawing.Size(27, 23)
        Me.Button_E5.TabIndex = 20
        Me.Button_E5.Text = "T\"
        Me.Button_E5.UseVisualStyleBackColor = True
        '
        'TextBox_Email_5
        '
        Me.TextBox_Email_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email_5.Location = New System.Drawing.Point(7, 4)
        Me.TextBox_Email_5.Name = "TextBox_Email_5"
        Me.TextBox_Email_5.Size = New System.Drawing.Size(344, 24)
        Me.TextBox_Email_5.TabIndex = 12
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Azure
        Me.Panel12.Controls.Add(Me.CheckBox_Email_En_6)
        Me.Panel12.Controls.Add(Me.Button_E6)
        Me.Panel12.Controls.Add(Me.TextBox_Email_6)
        Me.Panel12.Location = New System.Drawing.Point(15, 204)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(458, 32)
        Me.Panel12.TabIndex = 42
        '
        'CheckBox_Email_En_6
        '
        Me.CheckBox_Email_En_6.AutoSize = True
        Me.CheckBox_Email_En_6.Location = New System.Drawing.Point(367, 8)
        Me.CheckBox_Email_En_6.Name = "CheckBox_Email_En_6"
        Me.CheckBox_Email_En_6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Email_En_6.TabIndex = 29
        Me.CheckBox_Email_En_6.UseVisualStyleBackColor = True
        '
        'Button_E6
        '
        Me.Button_E6.Location = New System.Drawing.Point(410, 6)
        Me.Button_E6.Name = "Button_E6"
        Me.Button_E6.Size = New System.Drawing.Size(27, 23)
        Me.Button_E6.TabIndex = 20
        Me.Button_E6.Text = "T\"
        Me.Button_E6.UseVisualStyleBackColor = True
        '
        'TextBox_Email_6
        '
        Me.TextBox_Email_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email_6.Location = New System.Drawing.Point(7, 4)
        Me.TextBox_Email_6.Name = "TextBox_Email_6"
        Me.TextBox_Email_6.Size = New System.Drawing.Size(344, 24)
        Me.TextBox_Email_6.TabIndex = 12
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.PaleTurquoise
        Me.Panel9.Controls.Add(Me.CheckBox_Email_En_3)
        Me.Panel9.Controls.Add(Me.Button_E3)
        Me.Panel9.Controls.Add(Me.TextBox_Email_3)
        Me.Panel9.Location = New System.Drawing.Point(15, 108)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(458, 32)
        Me.Panel9.TabIndex = 39
        '
        'CheckBox_Email_En_3
        '
        Me.CheckBox_Email_En_3.AutoSize = True
        Me.CheckBox_Email_En_3.Location = New System.Drawing.Point(367, 8)
        Me.CheckBox_Email_En_3.Name = "CheckBox_Email_En_3"
        Me.CheckBox_Email_En_3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Email_En_3.TabIndex = 29
        Me.CheckBox_Email_En_3.UseVisualStyleBackColor = True
        '
        'Button_E3
        '
        Me.Button_E3.Location = New System.Drawing.Point(410, 6)
        Me.Button_E3.Name = "Button_E3"
        Me.Button_E3.Size = New System.Drawing.Size(27, 23)
        Me.Button_E3.TabIndex = 20
        Me.Button_E3.Text = "T\"
        Me.Button_E3.UseVisualStyleBackColor = True
        '
        'TextBox_Email_3
        '
        Me.TextBox_Email_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email_3.Location = New System.Drawing.Point(7, 4)
        Me.TextBox_Email_3.Name = "TextBox_Email_3"
        Me.TextBox_Email_3.Size = New System.Drawing.Size(344, 24)
        Me.TextBox_Email_3.TabIndex = 12
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Azure
        Me.Panel10.Controls.Add(Me.CheckBox_Email_En_4)
        Me.Panel10.Controls.Add(Me.Button_E4)
        Me.Panel10.Controls.Add(Me.TextBox_Email_4)
        Me.Panel10.Location = New System.Drawing.Point(15, 140)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(458, 32)
        Me.Panel10.TabIndex = 40
        '
        'CheckBox_Email_En_4
        '
        Me.CheckBox_Email_En_4.AutoSize = True
        Me.CheckBox_Email_En_4.Location = New System.Drawing.Point(367, 8)
        Me.CheckBox_Email_En_4.Name = "CheckBox_Email_En_4"
        Me.CheckBox_Email_En_4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Email_En_4.TabIndex = 29
        Me.CheckBox_Email_En_4.UseVisualStyleBackColor = True
        '
        'Button_E4
        '
        Me.Button_E4.Location = New System.Drawing.Point(410, 6)
        Me.Button_E4.Name = "Button_E4"
        Me.Button_E4.Size = New System.Drawing.Size(27, 23)
        Me.Button_E4.TabIndex = 20
        Me.Button_E4.Text = "T\"
        Me.Button_E4.UseVisualStyleBackColor = True
        '
        'TextBox_Email_4
        '
        Me.TextBox_Email_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Email_4.Location = New System.Drawing.Point(7, 4)
        Me.TextBox_Email_4.Name = "TextBox_Email_4"
        Me.TextBox_Email_4.Size = New System.Drawing.Size(344, 24)
        Me.TextBox_Email_4.TabIndex = 12
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Panel13)
        Me.Panel5.Controls.Add(Me.Panel14)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Panel8)
        Me.Panel5.Controls.Add(Me.Label12)
        Me.Panel5.Controls.Add(Me.Panel1)
        Me.Panel5.Controls.Add(Me.Label5)
        Me.Panel5.Controls.Add(Me.Label6)
        Me.Panel5.Controls.Add(Me.Label7)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Controls.Add(Me.Label9)
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Controls.Add(Me.Label10)
        Me.Panel5.Controls.Add(Me.Label11)
        Me.Panel5.Location = New System.Drawing.Point(507, 174)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(574, 254)
        Me.Panel5.TabIndex = 40
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(492, 2)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(71, 24)
        Me.Label22.TabIndex = 42
        Me.Label22.Text = "Test Text"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.PaleGreen
        Me.Panel13.Controls.Add(Me.CheckBox_Text_Msg_En_5)
        Me.Panel13.Controls.Add(Me.RadioButton_T_5_4)
        Me.Panel13.Controls.Add(Me.RadioButton_T_5_5)
        Me.Panel13.Controls.Add(Me.Button_Text_Msg_5)
        Me.Panel13.Controls.Add(Me.RadioButton_T_5_3)
        Me.Panel13.Controls.Add(Me.RadioButton_T_5_2)
        Me.Panel13.Controls.Add(Me.RadioButton_T_5_1)
        Me.Panel13.Controls.Add(Me.TextBox_TM_Phone_5)
        Me.Panel13.Location = New System.Drawing.Point(13, 172)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(548, 32)
        Me.Panel13.TabIndex = 37
        '
        'CheckBox_Text_Msg_En_5
        '
        Me.CheckBox_Text_Msg_En_5.AutoSize = True
        Me.CheckBox_Text_Msg_En_5.Location = New System.Drawing.Point(460, 8)
        Me.CheckBox_Text_Msg_En_5.Name = "CheckBox_Text_Msg_En_5"
        Me.CheckBox_Text_Msg_En_5.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Text_Msg_En_5.TabIndex = 29
        Me.CheckBox_Text_Msg_En_5.UseVisualStyleBackColor = True
        '
        'RadioButton_T_5_4
        '
        Me.RadioButton_T_5_4.AutoSize = True
        Me.RadioButton_T_5_4.Location = New System.Drawing.Point(336, 8)
        Me.RadioButton_T_5_4.Name = "RadioButton_T_5_4"
        Me.RadioButton_T_5_4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_5_4.TabIndex = 23
        Me.RadioButton_T_5_4.TabStop = True
        Me.RadioButton_T_5_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_5_5
        '
        Me.RadioButton_T_5_5.AutoSize = True
        Me.RadioButton_T_5_5.Location = New System.Drawing.Point(396, 8)
        Me.RadioButton_T_5_5.Name = "RadioButton_T_5_5"
        Me.RadioButton_T_5_5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_5_5.TabIndex = 22
        Me.RadioButton_T_5_5.TabStop = True
        Me.RadioButton_T_5_5.UseVisualStyleBackColor = True
        '
        'Button_Text_Msg_5
        '
        Me.Button_Text_Msg_5.Location = New System.Drawing.Point(510, 3)
        Me.Button_Text_Msg_5.Name = "Button_Text_Msg_5"
        Me.Button_Text_Msg_5.Size = New System.Drawing.Size(27, 23)
        Me.Button_Text_Msg_5.TabIndex = 20
        Me.Button_Text_Msg_5.Text = "T\"
        Me.Button_Text_Msg_5.UseVisualStyleBackColor = True
        '
        'RadioButton_T_5_3
        '
        Me.RadioButton_T_5_3.AutoSize = True
        Me.RadioButton_T_5_3.Location = New System.Drawing.Point(277, 8)
        Me.RadioButton_T_5_3.Name = "RadioButton_T_5_3"
        Me.RadioButton_T_5_3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_5_3.TabIndex = 21
        Me.RadioButton_T_5_3.TabStop = True
        Me.RadioButton_T_5_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_5_2
        '
        Me.RadioButton_T_5_2.AutoSize = True
        Me.RadioButton_T_5_2.Location = New System.Drawing.Point(218, 8)
        Me.RadioButton_T_5_2.Name = "RadioButton_T_5_2"
        Me.RadioButton_T_5_2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_5_2.TabIndex = 20
        Me.RadioButton_T_5_2.TabStop = True
        Me.RadioButton_T_5_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_5_1
        '
        Me.RadioButton_T_5_1.AutoSize = True
        Me.RadioButton_T_5_1.Location = New System.Drawing.Point(162, 8)
        Me.RadioButton_T_5_1.Name = "RadioButton_T_5_1"
        Me.RadioButton_T_5_1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_5_1.TabIndex = 19
        Me.RadioButton_T_5_1.TabStop = True
        Me.RadioButton_T_5_1.UseVisualStyleBackColor = True
        '
        'TextBox_TM_Phone_5
        '
        Me.TextBox_TM_Phone_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_Phone_5.Location = New System.Drawing.Point(9, 4)
        Me.TextBox_TM_Phone_5.Name = "TextBox_TM_Phone_5"
        Me.TextBox_TM_Phone_5.Size = New System.Drawing.Size(129, 24)
        Me.TextBox_TM_Phone_5.TabIndex = 18
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Honeydew
        Me.Panel14.Controls.Add(Me.CheckBox_Text_Msg_En_6)
        Me.Panel14.Controls.Add(Me.RadioButton_T_6_4)
        Me.Panel14.Controls.Add(Me.RadioButton_T_6_5)
        Me.Panel14.Controls.Add(Me.Button_Text_Msg_6)
        Me.Panel14.Controls.Add(Me.RadioButton_T_6_3)
        Me.Panel14.Controls.Add(Me.RadioButton_T_6_2)
        Me.Panel14.Controls.Add(Me.RadioButton_T_6_1)
        Me.Panel14.Controls.Add(Me.TextBox_TM_Phone_6)
        Me.Panel14.Location = New System.Drawing.Point(13, 204)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(548, 32)
        Me.Panel14.TabIndex = 38
        '
        'CheckBox_Text_Msg_En_6
        '
        Me.CheckBox_Text_Msg_En_6.AutoSize = True
        Me.CheckBox_Text_Msg_En_6.Location = New System.Drawing.Point(460, 8)
        Me.CheckBox_Text_Msg_En_6.Name = "CheckBox_Text_Msg_En_6"
        Me.CheckBox_Text_Msg_En_6.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Text_Msg_En_6.TabIndex = 29
        Me.CheckBox_Text_Msg_En_6.UseVisualStyleBackColor = True
        '
        'RadioButton_T_6_4
        '
        Me.RadioButton_T_6_4.AutoSize = True
        Me.RadioButton_T_6_4.Location = New System.Drawing.Point(336, 8)
        Me.RadioButton_T_6_4.Name = "RadioButton_T_6_4"
        Me.RadioButton_T_6_4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_6_4.TabIndex = 23
        Me.RadioButton_T_6_4.TabStop = True
        Me.RadioButton_T_6_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_6_5
        '
        Me.RadioButton_T_6_5.AutoSize = True
        Me.RadioButton_T_6_5.Location = New System.Drawing.Point(396, 8)
        Me.RadioButton_T_6_5.Name = "RadioButton_T_6_5"
        Me.RadioButton_T_6_5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_6_5.TabIndex = 22
        Me.RadioButton_T_6_5.TabStop = True
        Me.RadioButton_T_6_5.UseVisualStyleBackColor = True
        '
        'Button_Text_Msg_6
        '
        Me.Button_Text_Msg_6.Location = New System.Drawing.Point(510, 3)
        Me.Button_Text_Msg_6.Name = "Button_Text_Msg_6"
        Me.Button_Text_Msg_6.Size = New System.Drawing.Size(27, 23)
        Me.Button_Text_Msg_6.TabIndex = 20
        Me.Button_Text_Msg_6.Text = "T\"
        Me.Button_Text_Msg_6.UseVisualStyleBackColor = True
        '
        'RadioButton_T_6_3
        '
        Me.RadioButton_T_6_3.AutoSize = True
        Me.RadioButton_T_6_3.Location = New System.Drawing.Point(277, 8)
        Me.RadioButton_T_6_3.Name = "RadioButton_T_6_3"
        Me.RadioButton_T_6_3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_6_3.TabIndex = 21
        Me.RadioButton_T_6_3.TabStop = True
        Me.RadioButton_T_6_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_6_2
        '
        Me.RadioButton_T_6_2.AutoSize = True
        Me.RadioButton_T_6_2.Location = New System.Drawing.Point(218, 8)
        Me.RadioButton_T_6_2.Name = "RadioButton_T_6_2"
        Me.RadioButton_T_6_2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_6_2.TabIndex = 20
        Me.RadioButton_T_6_2.TabStop = True
        Me.RadioButton_T_6_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_6_1
        '
        Me.RadioButton_T_6_1.AutoSize = True
        Me.RadioButton_T_6_1.Location = New System.Drawing.Point(162, 8)
        Me.RadioButton_T_6_1.Name = "RadioButton_T_6_1"
        Me.RadioButton_T_6_1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_6_1.TabIndex = 19
        Me.RadioButton_T_6_1.TabStop = True
        Me.RadioButton_T_6_1.UseVisualStyleBackColor = True
        '
        'TextBox_TM_Phone_6
        '
        Me.TextBox_TM_Phone_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_Phone_6.Location = New System.Drawing.Point(9, 4)
        Me.TextBox_TM_Phone_6.Name = "TextBox_TM_Phone_6"
        Me.TextBox_TM_Phone_6.Size = New System.Drawing.Size(129, 24)
        Me.TextBox_TM_Phone_6.TabIndex = 18
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.PaleGreen
        Me.Panel6.Controls.Add(Me.CheckBox_Text_Msg_En_3)
        Me.Panel6.Controls.Add(Me.RadioButton_T_3_4)
        Me.Panel6.Controls.Add(Me.RadioButton_T_3_5)
        Me.Panel6.Controls.Add(Me.Button_Text_Msg_3)
        Me.Panel6.Controls.Add(Me.RadioButton_T_3_3)
        Me.Panel6.Controls.Add(Me.RadioButton_T_3_2)
        Me.Panel6.Controls.Add(Me.RadioButton_T_3_1)
        Me.Panel6.Controls.Add(Me.TextBox_TM_Phone_3)
        Me.Panel6.Location = New System.Drawing.Point(12, 108)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(548, 32)
        Me.Panel6.TabIndex = 35
        '
        'CheckBox_Text_Msg_En_3
        '
        Me.CheckBox_Text_Msg_En_3.AutoSize = True
        Me.CheckBox_Text_Msg_En_3.Location = New System.Drawing.Point(460, 8)
        Me.CheckBox_Text_Msg_En_3.Name = "CheckBox_Text_Msg_En_3"
        Me.CheckBox_Text_Msg_En_3.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Text_Msg_En_3.TabIndex = 29
        Me.CheckBox_Text_Msg_En_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_3_4
        '
        Me.RadioButton_T_3_4.AutoSize = True
        Me.RadioButton_T_3_4.Location = New System.Drawing.Point(336, 8)
        Me.RadioButton_T_3_4.Name = "RadioButton_T_3_4"
        Me.RadioButton_T_3_4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_3_4.TabIndex = 23
        Me.RadioButton_T_3_4.TabStop = True
        Me.RadioButton_T_3_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_3_5
        '
        Me.RadioButton_T_3_5.AutoSize = True
        Me.RadioButton_T_3_5.Location = New System.Drawing.Point(396, 8)
        Me.RadioButton_T_3_5.Name = "RadioButton_T_3_5"
        Me.RadioButton_T_3_5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_3_5.TabIndex = 22
        Me.RadioButton_T_3_5.TabStop = True
        Me.RadioButton_T_3_5.UseVisualStyleBackColor = True
        '
        'Button_Text_Msg_3
        '
        Me.Button_Text_Msg_3.Location = New System.Drawing.Point(510, 3)
        Me.Button_Text_Msg_3.Name = "Button_Text_Msg_3"
        Me.Button_Text_Msg_3.Size = New System.Drawing.Size(27, 23)
        Me.Button_Text_Msg_3.TabIndex = 20
        Me.Button_Text_Msg_3.Text = "T\"
        Me.Button_Text_Msg_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_3_3
        '
        Me.RadioButton_T_3_3.AutoSize = True
        Me.RadioButton_T_3_3.Location = New System.Drawing.Point(277, 8)
        Me.RadioButton_T_3_3.Name = "RadioButton_T_3_3"
        Me.RadioButton_T_3_3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_3_3.TabIndex = 21
        Me.RadioButton_T_3_3.TabStop = True
        Me.RadioButton_T_3_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_3_2
        '
        Me.RadioButton_T_3_2.AutoSize = True
        Me.RadioButton_T_3_2.Location = New System.Drawing.Point(218, 8)
        Me.RadioButton_T_3_2.Name = "RadioButton_T_3_2"
        Me.RadioButton_T_3_2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_3_2.TabIndex = 20
        Me.RadioButton_T_3_2.TabStop = True
        Me.RadioButton_T_3_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_3_1
        '
        Me.RadioButton_T_3_1.AutoSize = True
        Me.RadioButton_T_3_1.Location = New System.Drawing.Point(162, 8)
        Me.RadioButton_T_3_1.Name = "RadioButton_T_3_1"
        Me.RadioButton_T_3_1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_3_1.TabIndex = 19
        Me.RadioButton_T_3_1.TabStop = True
        Me.RadioButton_T_3_1.UseVisualStyleBackColor = True
        '
        'TextBox_TM_Phone_3
        '
        Me.TextBox_TM_Phone_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_Phone_3.Location = New System.Drawing.Point(9, 4)
        Me.TextBox_TM_Phone_3.Name = "TextBox_TM_Phone_3"
        Me.TextBox_TM_Phone_3.Size = New System.Drawing.Size(129, 24)
        Me.TextBox_TM_Phone_3.TabIndex = 18
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Honeydew
        Me.Panel8.Controls.Add(Me.CheckBox_Text_Msg_En_4)
        Me.Panel8.Controls.Add(Me.RadioButton_T_4_4)
        Me.Panel8.Controls.Add(Me.RadioButton_T_4_5)
        Me.Panel8.Controls.Add(Me.Button_Text_Msg_4)
        Me.Panel8.Controls.Add(Me.RadioButton_T_4_3)
        Me.Panel8.Controls.Add(Me.RadioButton_T_4_2)
        Me.Panel8.Controls.Add(Me.RadioButton_T_4_1)
        Me.Panel8.Controls.Add(Me.TextBox_TM_Phone_4)
        Me.Panel8.Location = New System.Drawing.Point(12, 140)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(548, 32)
        Me.Panel8.TabIndex = 36
        '
        'CheckBox_Text_Msg_En_4
        '
        Me.CheckBox_Text_Msg_En_4.AutoSize = True
        Me.CheckBox_Text_Msg_En_4.Location = New System.Drawing.Point(460, 8)
        Me.CheckBox_Text_Msg_En_4.Name = "CheckBox_Text_Msg_En_4"
        Me.CheckBox_Text_Msg_En_4.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_Text_Msg_En_4.TabIndex = 29
        Me.CheckBox_Text_Msg_En_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_4_4
        '
        Me.RadioButton_T_4_4.AutoSize = True
        Me.RadioButton_T_4_4.Location = New System.Drawing.Point(336, 8)
        Me.RadioButton_T_4_4.Name = "RadioButton_T_4_4"
        Me.RadioButton_T_4_4.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_4_4.TabIndex = 23
        Me.RadioButton_T_4_4.TabStop = True
        Me.RadioButton_T_4_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_4_5
        '
        Me.RadioButton_T_4_5.AutoSize = True
        Me.RadioButton_T_4_5.Location = New System.Drawing.Point(396, 8)
        Me.RadioButton_T_4_5.Name = "RadioButton_T_4_5"
        Me.RadioButton_T_4_5.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_4_5.TabIndex = 22
        Me.RadioButton_T_4_5.TabStop = True
        Me.RadioButton_T_4_5.UseVisualStyleBackColor = True
        '
        'Button_Text_Msg_4
        '
        Me.Button_Text_Msg_4.Location = New System.Drawing.Point(510, 3)
        Me.Button_Text_Msg_4.Name = "Button_Text_Msg_4"
        Me.Button_Text_Msg_4.Size = New System.Drawing.Size(27, 23)
        Me.Button_Text_Msg_4.TabIndex = 20
        Me.Button_Text_Msg_4.Text = "T\"
        Me.Button_Text_Msg_4.UseVisualStyleBackColor = True
        '
        'RadioButton_T_4_3
        '
        Me.RadioButton_T_4_3.AutoSize = True
        Me.RadioButton_T_4_3.Location = New System.Drawing.Point(277, 8)
        Me.RadioButton_T_4_3.Name = "RadioButton_T_4_3"
        Me.RadioButton_T_4_3.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_4_3.TabIndex = 21
        Me.RadioButton_T_4_3.TabStop = True
        Me.RadioButton_T_4_3.UseVisualStyleBackColor = True
        '
        'RadioButton_T_4_2
        '
        Me.RadioButton_T_4_2.AutoSize = True
        Me.RadioButton_T_4_2.Location = New System.Drawing.Point(218, 8)
        Me.RadioButton_T_4_2.Name = "RadioButton_T_4_2"
        Me.RadioButton_T_4_2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_4_2.TabIndex = 20
        Me.RadioButton_T_4_2.TabStop = True
        Me.RadioButton_T_4_2.UseVisualStyleBackColor = True
        '
        'RadioButton_T_4_1
        '
        Me.RadioButton_T_4_1.AutoSize = True
        Me.RadioButton_T_4_1.Location = New System.Drawing.Point(162, 8)
        Me.RadioButton_T_4_1.Name = "RadioButton_T_4_1"
        Me.RadioButton_T_4_1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_T_4_1.TabIndex = 19
        Me.RadioButton_T_4_1.TabStop = True
        Me.RadioButton_T_4_1.UseVisualStyleBackColor = True
        '
        'TextBox_TM_Phone_4
        '
        Me.TextBox_TM_Phone_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_TM_Phone_4.Location = New System.Drawing.Point(9, 4)
        Me.TextBox_TM_Phone_4.Name = "TextBox_TM_Phone_4"
        Me.TextBox_TM_Phone_4.Size = New System.Drawing.Size(129, 24)
        Me.TextBox_TM_Phone_4.TabIndex = 18
        '
        'Panel15
        '
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.Label23)
        Me.Panel15.Controls.Add(Me.Label21)
        Me.Panel15.Controls.Add(Me.TextBox_Port)
        Me.Panel15.Controls.Add(Me.Label20)
        Me.Panel15.Controls.Add(Me.TextBox_User_Name)
        Me.Panel15.Controls.Add(Me.Label17)
        Me.Panel15.Controls.Add(Me.TextBox_Password)
        Me.Panel15.Controls.Add(Me.Label15)
        Me.Panel15.Controls.Add(Me.Label16)
        Me.Panel15.Controls.Add(Me.Label19)
        Me.Panel15.Controls.Add(Me.Label18)
        Me.Panel15.Controls.Add(Me.TextBox_From)
        Me.Panel15.Controls.Add(Me.Label1)
        Me.Panel15.Controls.Add(Me.TextBox_Mail_Server_Add)
        Me.Panel15.Controls.Add(Me.TextBox_Subject)
        Me.Panel15.Controls.Add(Me.Label3)
        Me.Panel15.Controls.Add(Me.Label4)
        Me.Panel15.Location = New System.Drawing.Point(12, 12)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(734, 135)
        Me.Panel15.TabIndex = 41
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(330, 38)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(93, 17)
        Me.Label21.TabIndex = 23
        Me.Label21.Text = "(Typically 25)"
        '
        'TextBox_Port
        '
        Me.TextBox_Port.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Port.Location = New System.Drawing.Point(371, 11)
        Me.TextBox_Port.Name = "TextBox_Port"
        Me.TextBox_Port.Size = New System.Drawing.Size(46, 23)
        Me.TextBox_Port.TabIndex = 22
        Me.TextBox_Port.Text = "25"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(324, 15)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 15)
        Me.Label20.TabIndex = 21
        Me.Label20.Text = "Port #"
        '
        'TextBox_User_Name
        '
        Me.TextBox_User_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_User_Name.Location = New System.Drawing.Point(500, 71)
        Me.TextBox_User_Name.Name = "TextBox_User_Name"
        Me.TextBox_User_Name.Size = New System.Drawing.Size(222, 23)
        Me.TextBox_User_Name.TabIndex = 17
        Me.TextBox_User_Name.Text = "smtpuser@mailprovider.example"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(510, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(208, 42)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "(Optional: Some mail servers might require authentication)"
        '
        'TextBox_Password
        '
        Me.TextBox_Password.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Password.Location = New System.Drawing.Point(500, 99)
        Me.TextBox_Password.Name = "TextBox_Password"
        Me.TextBox_Password.Size = New System.Drawing.Size(222, 23)
        Me.TextBox_Password.TabIndex = 19
        Me.TextBox_Password.Text = "PASSWORD_PLACEHOLDER"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(419, 74)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(79, 15)
        Me.Label15.TabIndex = 16
        Me.Label15.Text = "User Name"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(428, 102)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(69, 15)
        Me.Label16.TabIndex = 18
        Me.Label16.Text = "Password"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(92, 38)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(211, 17)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "(mail.sample-co.example      192.168.11.3)"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(7, 1)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 15)
        Me.Label18.TabIndex = 14
        Me.Label18.Text = "Mail Server"
        '
        'Button_Accept
        '
        Me.Button_Accept.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Accept.Location = New System.Drawing.Point(834, 440)
        Me.Button_Accept.Name = "Button_Accept"
        Me.Button_Accept.Size = New System.Drawing.Size(111, 29)
        Me.Button_Accept.TabIndex = 690
        Me.Button_Accept.Text = "Accept"
        Me.Button_Accept.UseVisualStyleBackColor = True
        '
        'Button_Exit
        '
        Me.Button_Exit.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Exit.ForeColor = System.Drawing.Color.Maroon
        Me.Button_Exit.Location = New System.Drawing.Point(971, 440)
        Me.Button_Exit.Name = "Button_Exit"
        Me.Button_Exit.Size = New System.Drawing.Size(110, 27)
        Me.Button_Exit.TabIndex = 691
        Me.Button_Exit.Text = "Exit"
        Me.Button_Exit.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(188, 38)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 17)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "or"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(165, 162)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(151, 22)
        Me.Label24.TabIndex = 692
        Me.Label24.Text = "Email Notification"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(699, 160)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(218, 22)
        Me.Label25.TabIndex = 693
        Me.Label25.Text = "Text Message Notification"
        '
        'Alamr_Notification
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1093, 479)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Button_Exit)
        Me.Controls.Add(Me.Button_Accept)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Alamr_Notification"
        Me.Text = "Alarm_Notification"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.Panel10.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.Panel14.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
