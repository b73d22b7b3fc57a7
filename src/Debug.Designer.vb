<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Debug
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
        Me.Button_Test2 = New System.Windows.Forms.Button()
        Me.TextBox_Sim_Del_P_Val = New System.Windows.Forms.TextBox()
        Me.Button_Clr_DGM = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label_Tx = New System.Windows.Forms.Label()
        Me.CheckBox_Save2File = New System.Windows.Forms.CheckBox()
        Me.Label_TCs_ = New System.Windows.Forms.Label()
        Me.Label_TCs = New System.Windows.Forms.Label()
        Me.Label_ADCs = New System.Windows.Forms.Label()
        Me.Label_ADCs_ = New System.Windows.Forms.Label()
        Me.Label_Status_Bits = New System.Windows.Forms.Label()
        Me.Label_Status_Bits_ = New System.Windows.Forms.Label()
        Me.Label_next1 = New System.Windows.Forms.Label()
        Me.Label_next1_ = New System.Windows.Forms.Label()
        Me.Label_Status1_ = New System.Windows.Forms.Label()
        Me.Label_Status1 = New System.Windows.Forms.Label()
        Me.Label_Next2a = New System.Windows.Forms.Label()
        Me.Label_Next2_ = New System.Windows.Forms.Label()
        Me.Label_Debug1 = New System.Windows.Forms.Label()
        Me.Label_Debug1_ = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button_Debug_Cmd = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button_Save = New System.Windows.Forms.Button()
        Me.Button_Read = New System.Windows.Forms.Button()
        Me.Label_Test_Result = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label_PC_Block = New System.Windows.Forms.Label()
        Me.Button_Set_Mode = New System.Windows.Forms.Button()
        Me.TextBox_Set_Mode = New System.Windows.Forms.TextBox()
        Me.Label_Console_Mode = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Button_Clr_Tx = New System.Windows.Forms.Button()
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.Button_View_Profile = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label_Gi_Debug_TX_Str_len = New System.Windows.Forms.Label()
        Me.Button_Debug_CMD4 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label_Gi_PWM_Main_Audit = New System.Windows.Forms.Label()
        Me.Label_Gi_PWM_Bypass_Audit = New System.Windows.Forms.Label()
        Me.Button_0 = New System.Windows.Forms.Button()
        Me.Button_1 = New System.Windows.Forms.Button()
        Me.Button_2 = New System.Windows.Forms.Button()
        Me.Button_3 = New System.Windows.Forms.Button()
        Me.Button_Test_Sim_H = New System.Windows.Forms.Button()
        Me.Button_Console_Reset = New System.Windows.Forms.Button()
        Me.Label_Gi_Save_2_Console_Timer_Counter = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label_D3 = New System.Windows.Forms.Label()
        Me.Label_D2 = New System.Windows.Forms.Label()
        Me.Label_D1 = New System.Windows.Forms.Label()
        Me.Label_D6 = New System.Windows.Forms.Label()
        Me.Label_D5 = New System.Windows.Forms.Label()
        Me.Label_D4 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.TextBox_Cmd_Debug = New System.Windows.Forms.TextBox()
        Me.Button_Cmd_A_1 = New System.Windows.Forms.Button()
        Me.Button_Cmd_A_0 = New System.Windows.Forms.Button()
        Me.Button_ECmd = New System.Windows.Forms.Button()
        Me.TextBox_ECmd = New System.Windows.Forms.TextBox()
        Me.TextBox_Read = New System.Windows.Forms.TextBox()
        Me.Label_Dbl = New System.Windows.Forms.Label()
        Me.Button_Read_DBLs = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button_Test = New System.Windows.Forms.Button()
        Me.Label_Run_Stat = New System.Windows.Forms.Label()
        Me.TextBox_Test = New System.Windows.Forms.TextBox()
        Me.Button_Clear_Everything = New System.Windows.Forms.Button()
        Me.Button_Reset = New System.Windows.Forms.Button()
        Me.Label_Pump_Status = New System.Windows.Forms.Label()
        Me.Label_Main_Valve = New System.Windows.Forms.Label()
        Me.Label_By_Pass = New System.Windows.Forms.Label()
        Me.Label_Main_ = New System.Windows.Forms.Label()
        Me.Label_Bypass_ = New System.Windows.Forms.Label()
        Me.Label_Gi_201a_Base_Temperature = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button_Clr_STATs = New System.Windows.Forms.Button()
        Me.CheckBox_Display_STATs = New System.Windows.Forms.CheckBox()
        Me.Button_Clear_In_Buffer = New System.Windows.Forms.Button()
        Me.Button_Lost_Connection = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button_Set_Mem_Slot = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button_Test2
        '
        Me.Button_Test2.Location = New System.Drawing.Point(523, 210)
        Me.Button_Test2.Name = "Button_Test2"
        Me.Button_Test2.Size = New System.Drawing.Size(100, 25)
        Me.Button_Test2.TabIndex = 713
        Me.Button_Test2.Text = "Simulate Delta_P"
        Me.Button_Test2.UseVisualStyleBackColor = True
        '
        'TextBox_Sim_Del_P_Val
        '
        Me.TextBox_Sim_Del_P_Val.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Sim_Del_P_Val.Location = New System.Drawing.Point(524, 188)
        Me.TextBox_Sim_Del_P_Val.Name = "TextBox_Sim_Del_P_Val"
        Me.TextBox_Sim_Del_P_Val.Size = New System.Drawing.Size(46, 23)
        Me.TextBox_Sim_Del_P_Val.TabIndex = 714
        Me.TextBox_Sim_Del_P_Val.Text = "1"
        '
        'Button_Clr_DGM
        '
        Me.Button_Clr_DGM.Location = New System.Drawing.Point(304, 553)
        Me.Button_Clr_DGM.Name = "Button_Clr_DGM"
        Me.Button_Clr_DGM.Size = New System.Drawing.Size(73, 25)
        Me.Button_Clr_DGM.TabIndex = 715
        Me.Button_Clr_DGM.Text = "Clr-DGM"
        Me.Button_Clr_DGM.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 300
        '
        'Label_Tx
        '
        Me.Label_Tx.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_Tx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tx.ForeColor = System.Drawing.Color.DimGray
        Me.Label_Tx.Location = New System.Drawing.Point(12, 20)
        Me.Label_Tx.Name = "Label_Tx"
        Me.Label_Tx.Size = New System.Drawing.Size(701, 122)
        Me.Label_Tx.TabIndex = 718
        Me.Label_Tx.Text = "Label33"
        '
        'CheckBox_Save2File
        '
        Me.CheckBox_Save2File.AutoSize = True
        Me.CheckBox_Save2File.BackColor = System.Drawing.Color.Transparent
        Me.CheckBox_Save2File.Location = New System.Drawing.Point(231, 2)
        Me.CheckBox_Save2File.Name = "CheckBox_Save2File"
        Me.CheckBox_Save2File.Size = New System.Drawing.Size(96, 17)
        Me.CheckBox_Save2File.TabIndex = 726
        Me.CheckBox_Save2File.Text = "Save TX to file"
        Me.CheckBox_Save2File.UseVisualStyleBackColor = False
        '
        'Label_TCs_
        '
        Me.Label_TCs_.BackColor = System.Drawing.Color.MintCream
        Me.Label_TCs_.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TCs_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_TCs_.Location = New System.Drawing.Point(12, 168)
        Me.Label_TCs_.Name = "Label_TCs_"
        Me.Label_TCs_.Size = New System.Drawing.Size(701, 18)
        Me.Label_TCs_.TabIndex = 727
        Me.Label_TCs_.Text = "1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1" &
    "234 1234 1234 1234 "
        '
        'Label_TCs
        '
        Me.Label_TCs.BackColor = System.Drawing.Color.LightCyan
        Me.Label_TCs.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TCs.ForeColor = System.Drawing.Color.Blue
        Me.Label_TCs.Location = New System.Drawing.Point(12, 150)
        Me.Label_TCs.Name = "Label_TCs"
        Me.Label_TCs.Size = New System.Drawing.Size(701, 18)
        Me.Label_TCs.TabIndex = 728
        Me.Label_TCs.Text = "Exit    A Filter  A Oven    A Probe   A Stack   A Aux     A DGM     A Spare   " &
    "A Ext1    A Ext2    A"
        '
        'Label_ADCs
        '
        Me.Label_ADCs.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label_ADCs.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADCs.ForeColor = System.Drawing.Color.Blue
        Me.Label_ADCs.Location = New System.Drawing.Point(12, 191)
        Me.Label_ADCs.Name = "Label_ADCs"
        Me.Label_ADCs.Size = New System.Drawing.Size(454, 18)
        Me.Label_ADCs.TabIndex = 730
        Me.Label_ADCs.Text = "Aliv Baro    A DelP    A DelH    A  Vac    A DurH DurL Int_Temp"
        '
        'Label_ADCs_
        '
        Me.Label_ADCs_.BackColor = System.Drawing.Color.OldLace
        Me.Label_ADCs_.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_ADCs_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_ADCs_.Location = New System.Drawing.Point(12, 209)
        Me.Label_ADCs_.Name = "Label_ADCs_"
        Me.Label_ADCs_.Size = New System.Drawing.Size(454, 18)
        Me.Label_ADCs_.TabIndex = 729
        Me.Label_ADCs_.Text = "1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234"
        '
        'Label_Status_Bits
        '
        Me.Label_Status_Bits.BackColor = System.Drawing.Color.LightCyan
        Me.Label_Status_Bits.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status_Bits.ForeColor = System.Drawing.Color.Blue
        Me.Label_Status_Bits.Location = New System.Drawing.Point(12, 232)
        Me.Label_Status_Bits.Name = "Label_Status_Bits"
        Me.Label_Status_Bits.Size = New System.Drawing.Size(454, 18)
        Me.Label_Status_Bits.TabIndex = 732
        Me.Label_Status_Bits.Text = "Status  Water  Ext_Pause  Job_Ative  MODE"
        '
        'Label_Status_Bits_
        '
        Me.Label_Status_Bits_.BackColor = System.Drawing.Color.MintCream
        Me.Label_Status_Bits_.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status_Bits_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Status_Bits_.Location = New System.Drawing.Point(12, 250)
        Me.Label_Status_Bits_.Name = "Label_Status_Bits_"
        Me.Label_Status_Bits_.Size = New System.Drawing.Size(454, 18)
        Me.Label_Status_Bits_.TabIndex = 731
        Me.Label_Status_Bits_.Text = "1234     TRUE       TRUE       TRUE  Running"
        '
        'Label_next1
        '
        Me.Label_next1.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label_next1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_next1.ForeColor = System.Drawing.Color.Blue
        Me.Label_next1.Location = New System.Drawing.Point(12, 272)
        Me.Label_next1.Name = "Label_next1"
        Me.Label_next1.Size = New System.Drawing.Size(328, 31)
        Me.Label_next1.TabIndex = 734
        Me.Label_next1.Text = " Sec_Set@  Sec_Curt DGM___in  ValP ValP        Each pt.    Sample 10e-5 m3  Main B" &
    "ypa"
        Me.Label_next1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_next1_
        '
        Me.Label_next1_.BackColor = System.Drawing.Color.OldLace
        Me.Label_next1_.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_next1_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_next1_.Location = New System.Drawing.Point(12, 303)
        Me.Label_next1_.Name = "Label_next1_"
        Me.Label_next1_.Size = New System.Drawing.Size(328, 18)
        Me.Label_next1_.TabIndex = 733
        Me.Label_next1_.Text = "1234 1234 1234 1234 1234 1234 1234 1234  "
        '
        'Label_Status1_
        '
        Me.Label_Status1_.BackColor = System.Drawing.Color.MintCream
        Me.Label_Status1_.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status1_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Status1_.Location = New System.Drawing.Point(12, 370)
        Me.Label_Status1_.Name = "Label_Status1_"
        Me.Label_Status1_.Size = New System.Drawing.Size(580, 18)
        Me.Label_Status1_.TabIndex = 735
        Me.Label_Status1_.Text = "1234"
        '
        'Label_Status1
        '
        Me.Label_Status1.BackColor = System.Drawing.Color.LightCyan
        Me.Label_Status1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Status1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Status1.Location = New System.Drawing.Point(12, 352)
        Me.Label_Status1.Name = "Label_Status1"
        Me.Label_Status1.Size = New System.Drawing.Size(580, 18)
        Me.Label_Status1.TabIndex = 737
        Me.Label_Status1.Text = "Status  AutoFl    Pump     Probe    Oven     Pause   MainVal ExtRel_1 ExtRel_2"
        '
        'Label_Next2a
        '
        Me.Label_Next2a.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label_Next2a.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next2a.ForeColor = System.Drawing.Color.Blue
        Me.Label_Next2a.Location = New System.Drawing.Point(12, 389)
        Me.Label_Next2a.Name = "Label_Next2a"
        Me.Label_Next2a.Size = New System.Drawing.Size(701, 16)
        Me.Label_Next2a.TabIndex = 739
        Me.Label_Next2a.Text = "Stat2     Last                Last            Vac  Vac Heat Heat Heat Port Port" &
    " Port"
        Me.Label_Next2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Next2_
        '
        Me.Label_Next2_.BackColor = System.Drawing.Color.OldLace
        Me.Label_Next2_.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Next2_.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Next2_.Location = New System.Drawing.Point(12, 436)
        Me.Label_Next2_.Name = "Label_Next2_"
        Me.Label_Next2_.Size = New System.Drawing.Size(701, 18)
        Me.Label_Next2_.TabIndex = 738
        Me.Label_Next2_.Text = "1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234"
        '
        'Label_Debug1
        '
        Me.Label_Debug1.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label_Debug1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Debug1.ForeColor = System.Drawing.Color.Blue
        Me.Label_Debug1.Location = New System.Drawing.Point(12, 458)
        Me.Label_Debug1.Name = "Label_Debug1"
        Me.Label_Debug1.Size = New System.Drawing.Size(571, 18)
        Me.Label_Debug1.TabIndex = 742
        Me.Label_Debug1.Text = "K-Fa K-Fa Cur  S-Pt [63] [64] [65] [66] [67] [68] [69] [70] [71] [72] [73]"
        '
        'Label_Debug1_
        '
        Me.Label_Debug1_.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label_Debug1_.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Debug1_.ForeColor = System.Drawing.Color.Red
        Me.Label_Debug1_.Location = New System.Drawing.Point(12, 509)
        Me.Label_Debug1_.Name = "Label_Debug1_"
        Me.Label_Debug1_.Size = New System.Drawing.Size(571, 18)
        Me.Label_Debug1_.TabIndex = 741
        Me.Label_Debug1_.Text = "1234 1234 1234 1234 1234  "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label2.Location = New System.Drawing.Point(675, 191)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 743
        Me.Label2.Text = "[0-19]"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(472, 209)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 744
        Me.Label6.Text = "[20-31]"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(472, 255)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(25, 13)
        Me.Label7.TabIndex = 745
        Me.Label7.Text = "[32]"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(346, 303)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(40, 13)
        Me.Label8.TabIndex = 746
        Me.Label8.Text = "[33-40]"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label9.Location = New System.Drawing.Point(598, 371)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 13)
        Me.Label9.TabIndex = 747
        Me.Label9.Text = "[41]"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label10.Location = New System.Drawing.Point(678, 375)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(40, 13)
        Me.Label10.TabIndex = 748
        Me.Label10.Text = "[42-57]"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label11.Location = New System.Drawing.Point(547, 528)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 749
        Me.Label11.Text = "[58-73]"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LemonChiffon
        Me.Label1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(12, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(213, 18)
        Me.Label1.TabIndex = 750
        Me.Label1.Text = "TX to console"
        '
        'Button_Debug_Cmd
        '
        Me.Button_Debug_Cmd.Location = New System.Drawing.Point(182, 554)
        Me.Button_Debug_Cmd.Name = "Button_Debug_Cmd"
        Me.Button_Debug_Cmd.Size = New System.Drawing.Size(106, 23)
        Me.Button_Debug_Cmd.TabIndex = 751
        Me.Button_Debug_Cmd.Text = "Fill w 1K Data Pts"
        Me.Button_Debug_Cmd.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label3.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(12, 404)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(701, 16)
        Me.Label3.TabIndex = 752
        Me.Label3.Text = " NOT DelH Good                Good Flow_Rate Levl  Max Levl  Tar  Tar Pt.2 Pt.  " &
    "Next"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.NavajoWhite
        Me.Label4.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(12, 420)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(701, 16)
        Me.Label4.TabIndex = 753
        Me.Label4.Text = "USED  Tar  Cmd YYMM DDHH MMSS Rcvd    H    L 2Cnt Rcd' OvFi Prob OvFi Test Cu" &
    "rr PoPt"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button_Save
        '
        Me.Button_Save.Location = New System.Drawing.Point(31, 530)
        Me.Button_Save.Name = "Button_Save"
        Me.Button_Save.Size = New System.Drawing.Size(134, 23)
        Me.Button_Save.TabIndex = 755
        Me.Button_Save.Text = "Save to SDRAM"
        Me.Button_Save.UseVisualStyleBackColor = True
        '
        'Button_Read
        '
        Me.Button_Read.Location = New System.Drawing.Point(31, 554)
        Me.Button_Read.Name = "Button_Read"
        Me.Button_Read.Size = New System.Drawing.Size(134, 23)
        Me.Button_Read.TabIndex = 756
        Me.Button_Read.Text = "Read from SDRAM"
        Me.Button_Read.UseVisualStyleBackColor = True
        '
        'Label_Test_Result
        '
        Me.Label_Test_Result.BackColor = System.Drawing.Color.OldLace
        Me.Label_Test_Result.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Test_Result.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Test_Result.Location = New System.Drawing.Point(5, 605)
        Me.Label_Test_Result.Name = "Label_Test_Result"
        Me.Label_Test_Result.Size = New System.Drawing.Size(707, 96)
        Me.Label_Test_Result.TabIndex = 757
        Me.Label_Test_Result.Text = "1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1234 1" &
    "234 1234 1234 1234 1234 1234 1234 1234 1234 1234"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(383, 532)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 758
        Me.Label5.Text = "Last Good"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(440, 531)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 13)
        Me.Label12.TabIndex = 759
        Me.Label12.Text = "PC Block"
        '
        'Label_PC_Block
        '
        Me.Label_PC_Block.BackColor = System.Drawing.Color.Honeydew
        Me.Label_PC_Block.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_PC_Block.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PC_Block.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_PC_Block.Location = New System.Drawing.Point(467, 546)
        Me.Label_PC_Block.Name = "Label_PC_Block"
        Me.Label_PC_Block.Size = New System.Drawing.Size(51, 22)
        Me.Label_PC_Block.TabIndex = 760
        Me.Label_PC_Block.Text = "120"
        Me.Label_PC_Block.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Set_Mode
        '
        Me.Button_Set_Mode.Location = New System.Drawing.Point(655, 534)
        Me.Button_Set_Mode.Name = "Button_Set_Mode"
        Me.Button_Set_Mode.Size = New System.Drawing.Size(60, 23)
        Me.Button_Set_Mode.TabIndex = 761
        Me.Button_Set_Mode.Text = "Set Mode"
        Me.Button_Set_Mode.UseVisualStyleBackColor = True
        '
        'TextBox_Set_Mode
        '
        Me.TextBox_Set_Mode.Location = New System.Drawing.Point(631, 535)
        Me.TextBox_Set_Mode.Name = "TextBox_Set_Mode"
        Me.TextBox_Set_Mode.Size = New System.Drawing.Size(23, 20)
        Me.TextBox_Set_Mode.TabIndex = 762
        Me.TextBox_Set_Mode.Text = "1"
        '
        'Label_Console_Mode
        '
        Me.Label_Console_Mode.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label_Console_Mode.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Mode.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_Console_Mode.Location = New System.Drawing.Point(343, 272)
        Me.Label_Console_Mode.Name = "Label_Console_Mode"
        Me.Label_Console_Mode.Size = New System.Drawing.Size(164, 20)
        Me.Label_Console_Mode.TabIndex = 763
        Me.Label_Console_Mode.Text = "MODE_DONT_KNOW"
        Me.Label_Console_Mode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DimGray
        Me.Label14.Location = New System.Drawing.Point(632, 457)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 75)
        Me.Label14.TabIndex = 766
        Me.Label14.Text = "MODE:     1-Setup  2-Pause  3-Sampling  4-Done"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(576, 191)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(81, 15)
        Me.Label15.TabIndex = 767
        Me.Label15.Text = "Inches H2O"
        '
        'Button_Clr_Tx
        '
        Me.Button_Clr_Tx.Location = New System.Drawing.Point(333, 0)
        Me.Button_Clr_Tx.Name = "Button_Clr_Tx"
        Me.Button_Clr_Tx.Size = New System.Drawing.Size(42, 20)
        Me.Button_Clr_Tx.TabIndex = 768
        Me.Button_Clr_Tx.Text = "Clr"
        Me.Button_Clr_Tx.UseVisualStyleBackColor = True
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
        Me.dlgOpenFile.FilterIndex = 2
        '
        'Button_View_Profile
        '
        Me.Button_View_Profile.Location = New System.Drawing.Point(304, 530)
        Me.Button_View_Profile.Name = "Button_View_Profile"
        Me.Button_View_Profile.Size = New System.Drawing.Size(73, 23)
        Me.Button_View_Profile.TabIndex = 769
        Me.Button_View_Profile.Text = "View Profile"
        Me.Button_View_Profile.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label16.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Blue
        Me.Label16.Location = New System.Drawing.Point(12, 476)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(571, 18)
        Me.Label16.TabIndex = 770
        Me.Label16.Text = " HI   LO   SD  Cur. [63] [64] [65] [66] [67] [68] [69] [70] [71] [72] [73]"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.Label17.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(12, 493)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(571, 18)
        Me.Label17.TabIndex = 771
        Me.Label17.Text = "[59] [60] Blk  Max  [63] [64] [65] [66] [67] [68] [69] [70] [71] [72] [73]"
        '
        'Label_Gi_Debug_TX_Str_len
        '
        Me.Label_Gi_Debug_TX_Str_len.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Gi_Debug_TX_Str_len.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Gi_Debug_TX_Str_len.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gi_Debug_TX_Str_len.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Gi_Debug_TX_Str_len.Location = New System.Drawing.Point(519, 546)
        Me.Label_Gi_Debug_TX_Str_len.Name = "Label_Gi_Debug_TX_Str_len"
        Me.Label_Gi_Debug_TX_Str_len.Size = New System.Drawing.Size(51, 22)
        Me.Label_Gi_Debug_TX_Str_len.TabIndex = 773
        Me.Label_Gi_Debug_TX_Str_len.Text = "Clr In"
        Me.Label_Gi_Debug_TX_Str_len.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Debug_CMD4
        '
        Me.Button_Debug_CMD4.Location = New System.Drawing.Point(792, 760)
        Me.Button_Debug_CMD4.Name = "Button_Debug_CMD4"
        Me.Button_Debug_CMD4.Size = New System.Drawing.Size(106, 23)
        Me.Button_Debug_CMD4.TabIndex = 774
        Me.Button_Debug_CMD4.Text = "Debug_CMD1"
        Me.Button_Debug_CMD4.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(534, 263)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(125, 15)
        Me.Label18.TabIndex = 775
        Me.Label18.Text = "Gi_PWM_Main_Audit"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.Location = New System.Drawing.Point(523, 284)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(136, 15)
        Me.Label20.TabIndex = 776
        Me.Label20.Text = "Gi_PWM_Bypass_Audit"
        '
        'Label_Gi_PWM_Main_Audit
        '
        Me.Label_Gi_PWM_Main_Audit.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Gi_PWM_Main_Audit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Gi_PWM_Main_Audit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gi_PWM_Main_Audit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Gi_PWM_Main_Audit.Location = New System.Drawing.Point(661, 260)
        Me.Label_Gi_PWM_Main_Audit.Name = "Label_Gi_PWM_Main_Audit"
        Me.Label_Gi_PWM_Main_Audit.Size = New System.Drawing.Size(45, 22)
        Me.Label_Gi_PWM_Main_Audit.TabIndex = 777
        Me.Label_Gi_PWM_Main_Audit.Text = "120"
        Me.Label_Gi_PWM_Main_Audit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Gi_PWM_Bypass_Audit
        '
        Me.Label_Gi_PWM_Bypass_Audit.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Gi_PWM_Bypass_Audit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Gi_PWM_Bypass_Audit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gi_PWM_Bypass_Audit.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Gi_PWM_Bypass_Audit.Location = New System.Drawing.Point(661, 282)
        Me.Label_Gi_PWM_Bypass_Audit.Name = "Label_Gi_PWM_Bypass_Audit"
        Me.Label_Gi_PWM_Bypass_Audit.Size = New System.Drawing.Size(45, 22)
        Me.Label_Gi_PWM_Bypass_Audit.TabIndex = 778
        Me.Label_Gi_PWM_Bypass_Audit.Text = "120"
        Me.Label_Gi_PWM_Bypass_Audit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button_0
        '
        Me.Button_0.Location = New System.Drawing.Point(598, 462)
        Me.Button_0.Name = "Button_0"
        Me.Button_0.Size = New System.Drawing.Size(28, 23)
        Me.Button_0.TabIndex = 779
        Me.Button_0.Text = "0"
        Me.Button_0.UseVisualStyleBackColor = True
        '
        'Button_1
        '
        Me.Button_1.Location = New System.Drawing.Point(598, 493)
        Me.Button_1.Name = "Button_1"
        Me.Button_1.Size = New System.Drawing.Size(28, 23)
        Me.Button_1.TabIndex = 780
        Me.Button_1.Text = "1"
        Me.Button_1.UseVisualStyleBackColor = True
        '
        'Button_2
        '
        Me.Button_2.Location = New System.Drawing.Point(598, 522)
        Me.Button_2.Name = "Button_2"
        Me.Button_2.Size = New System.Drawing.Size(28, 23)
        Me.Button_2.TabIndex = 781
        Me.Button_2.Text = "2"
        Me.Button_2.UseVisualStyleBackColor = True
        '
        'Button_3
        '
        Me.Button_3.Location = New System.Drawing.Point(598, 551)
        Me.Button_3.Name = "Button_3"
        Me.Button_3.Size = New System.Drawing.Size(28, 23)
        Me.Button_3.TabIndex = 782
        Me.Button_3.Text = "3"
        Me.Button_3.UseVisualStyleBackColor = True
        '
        'Button_Test_Sim_H
        '
        Me.Button_Test_Sim_H.Location = New System.Drawing.Point(523, 234)
        Me.Button_Test_Sim_H.Name = "Button_Test_Sim_H"
        Me.Button_Test_Sim_H.Size = New System.Drawing.Size(100, 25)
        Me.Button_Test_Sim_H.TabIndex = 783
        Me.Button_Test_Sim_H.Text = "Simulate Delta_H"
        Me.Button_Test_Sim_H.UseVisualStyleBackColor = True
        '
        'Button_Console_Reset
        '
        Me.Button_Console_Reset.Location = New System.Drawing.Point(182, 530)
        Me.Button_Console_Reset.Name = "Button_Console_Reset"
        Me.Button_Console_Reset.Size = New System.Drawing.Size(106, 23)
        Me.Button_Console_Reset.TabIndex = 784
        Me.Button_Console_Reset.Text = "Console Reset"
        Me.Button_Console_Reset.UseVisualStyleBackColor = True
        '
        'Label_Gi_Save_2_Console_Timer_Counter
        '
        Me.Label_Gi_Save_2_Console_Timer_Counter.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Gi_Save_2_Console_Timer_Counter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Gi_Save_2_Console_Timer_Counter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gi_Save_2_Console_Timer_Counter.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Gi_Save_2_Console_Timer_Counter.Location = New System.Drawing.Point(661, 303)
        Me.Label_Gi_Save_2_Console_Timer_Counter.Name = "Label_Gi_Save_2_Console_Timer_Counter"
        Me.Label_Gi_Save_2_Console_Timer_Counter.Size = New System.Drawing.Size(45, 22)
        Me.Label_Gi_Save_2_Console_Timer_Counter.TabIndex = 786
        Me.Label_Gi_Save_2_Console_Timer_Counter.Text = "120"
        Me.Label_Gi_Save_2_Console_Timer_Counter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(452, 305)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(208, 15)
        Me.Label21.TabIndex = 785
        Me.Label21.Text = "Gi_Save_2_Console_Timer_Counter"
        '
        'Label_D3
        '
        Me.Label_D3.BackColor = System.Drawing.Color.Honeydew
        Me.Label_D3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_D3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D3.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_D3.Location = New System.Drawing.Point(733, 64)
        Me.Label_D3.Name = "Label_D3"
        Me.Label_D3.Size = New System.Drawing.Size(45, 22)
        Me.Label_D3.TabIndex = 789
        Me.Label_D3.Text = "120"
        Me.Label_D3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D2
        '
        Me.Label_D2.BackColor = System.Drawing.Color.Honeydew
        Me.Label_D2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_D2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D2.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_D2.Location = New System.Drawing.Point(733, 42)
        Me.Label_D2.Name = "Label_D2"
        Me.Label_D2.Size = New System.Drawing.Size(45, 22)
        Me.Label_D2.TabIndex = 788
        Me.Label_D2.Text = "120"
        Me.Label_D2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D1
        '
        Me.Label_D1.BackColor = System.Drawing.Color.Honeydew
        Me.Label_D1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_D1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_D1.Location = New System.Drawing.Point(733, 20)
        Me.Label_D1.Name = "Label_D1"
        Me.Label_D1.Size = New System.Drawing.Size(45, 22)
        Me.Label_D1.TabIndex = 787
        Me.Label_D1.Text = "120"
        Me.Label_D1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D6
        '
        Me.Label_D6.BackColor = System.Drawing.Color.Honeydew
        Me.Label_D6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_D6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_D6.Location = New System.Drawing.Point(785, 64)
        Me.Label_D6.Name = "Label_D6"
        Me.Label_D6.Size = New System.Drawing.Size(45, 22)
        Me.Label_D6.TabIndex = 792
        Me.Label_D6.Text = "120"
        Me.Label_D6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D5
        '
        Me.Label_D5.BackColor = System.Drawing.Color.Honeydew
        Me.Label_D5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_D5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_D5.Location = New System.Drawing.Point(785, 42)
        Me.Label_D5.Name = "Label_D5"
        Me.Label_D5.Size = New System.Drawing.Size(45, 22)
        Me.Label_D5.TabIndex = 791
        Me.Label_D5.Text = "120"
        Me.Label_D5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_D4
        '
        Me.Label_D4.BackColor = System.Drawing.Color.Honeydew
        Me.Label_D4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_D4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_D4.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_D4.Location = New System.Drawing.Point(785, 20)
        Me.Label_D4.Name = "Label_D4"
        Me.Label_D4.Size = New System.Drawing.Size(45, 22)
        Me.Label_D4.TabIndex = 790
        Me.Label_D4.Text = "120"
        Me.Label_D4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label27.Location = New System.Drawing.Point(719, 23)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 15)
        Me.Label27.TabIndex = 793
        Me.Label27.Text = "1"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(739, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(82, 15)
        Me.Label29.TabIndex = 795
        Me.Label29.Text = "GI_DEBUG_x"
        '
        'TextBox_Cmd_Debug
        '
        Me.TextBox_Cmd_Debug.Location = New System.Drawing.Point(825, 711)
        Me.TextBox_Cmd_Debug.Name = "TextBox_Cmd_Debug"
        Me.TextBox_Cmd_Debug.Size = New System.Drawing.Size(42, 20)
        Me.TextBox_Cmd_Debug.TabIndex = 805
        Me.TextBox_Cmd_Debug.Text = "1"
        '
        'Button_Cmd_A_1
        '
        Me.Button_Cmd_A_1.Location = New System.Drawing.Point(671, 557)
        Me.Button_Cmd_A_1.Name = "Button_Cmd_A_1"
        Me.Button_Cmd_A_1.Size = New System.Drawing.Size(35, 25)
        Me.Button_Cmd_A_1.TabIndex = 806
        Me.Button_Cmd_A_1.Text = "'A'-1"
        Me.Button_Cmd_A_1.UseVisualStyleBackColor = True
        '
        'Button_Cmd_A_0
        '
        Me.Button_Cmd_A_0.Location = New System.Drawing.Point(630, 557)
        Me.Button_Cmd_A_0.Name = "Button_Cmd_A_0"
        Me.Button_Cmd_A_0.Size = New System.Drawing.Size(35, 25)
        Me.Button_Cmd_A_0.TabIndex = 807
        Me.Button_Cmd_A_0.Text = "'A'-0"
        Me.Button_Cmd_A_0.UseVisualStyleBackColor = True
        '
        'Button_ECmd
        '
        Me.Button_ECmd.Location = New System.Drawing.Point(825, 735)
        Me.Button_ECmd.Name = "Button_ECmd"
        Me.Button_ECmd.Size = New System.Drawing.Size(73, 25)
        Me.Button_ECmd.TabIndex = 808
        Me.Button_ECmd.Text = ">xECmd"
        Me.Button_ECmd.UseVisualStyleBackColor = True
        '
        'TextBox_ECmd
        '
        Me.TextBox_ECmd.Location = New System.Drawing.Point(747, 738)
        Me.TextBox_ECmd.Name = "TextBox_ECmd"
        Me.TextBox_ECmd.Size = New System.Drawing.Size(72, 20)
        Me.TextBox_ECmd.TabIndex = 809
        Me.TextBox_ECmd.Text = "0"
        '
        'TextBox_Read
        '
        Me.TextBox_Read.Location = New System.Drawing.Point(2, 555)
        Me.TextBox_Read.Name = "TextBox_Read"
        Me.TextBox_Read.Size = New System.Drawing.Size(23, 20)
        Me.TextBox_Read.TabIndex = 810
        Me.TextBox_Read.Text = "1"
        '
        'Label_Dbl
        '
        Me.Label_Dbl.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label_Dbl.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Dbl.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label_Dbl.Location = New System.Drawing.Point(717, 289)
        Me.Label_Dbl.Name = "Label_Dbl"
        Me.Label_Dbl.Size = New System.Drawing.Size(202, 396)
        Me.Label_Dbl.TabIndex = 811
        Me.Label_Dbl.Text = "10 123456.123456 "
        '
        'Button_Read_DBLs
        '
        Me.Button_Read_DBLs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button_Read_DBLs.Location = New System.Drawing.Point(715, 260)
        Me.Button_Read_DBLs.Name = "Button_Read_DBLs"
        Me.Button_Read_DBLs.Size = New System.Drawing.Size(73, 25)
        Me.Button_Read_DBLs.TabIndex = 812
        Me.Button_Read_DBLs.Text = "Read_DBLs"
        Me.Button_Read_DBLs.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.Location = New System.Drawing.Point(719, 45)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 15)
        Me.Label19.TabIndex = 813
        Me.Label19.Text = "2"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.Location = New System.Drawing.Point(831, 69)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 15)
        Me.Label22.TabIndex = 814
        Me.Label22.Text = "6"
        '
        'Button_Test
        '
        Me.Button_Test.Location = New System.Drawing.Point(746, 708)
        Me.Button_Test.Name = "Button_Test"
        Me.Button_Test.Size = New System.Drawing.Size(73, 25)
        Me.Button_Test.TabIndex = 815
        Me.Button_Test.Text = "TEST_CMD"
        Me.Button_Test.UseVisualStyleBackColor = True
        '
        'Label_Run_Stat
        '
        Me.Label_Run_Stat.BackColor = System.Drawing.Color.White
        Me.Label_Run_Stat.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Run_Stat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Run_Stat.Location = New System.Drawing.Point(5, 702)
        Me.Label_Run_Stat.Name = "Label_Run_Stat"
        Me.Label_Run_Stat.Size = New System.Drawing.Size(707, 82)
        Me.Label_Run_Stat.TabIndex = 816
        '
        'TextBox_Test
        '
        Me.TextBox_Test.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Test.Location = New System.Drawing.Point(629, 212)
        Me.TextBox_Test.Name = "TextBox_Test"
        Me.TextBox_Test.Size = New System.Drawing.Size(57, 23)
        Me.TextBox_Test.TabIndex = 819
        Me.TextBox_Test.Text = "1"
        '
        'Button_Clear_Everything
        '
        Me.Button_Clear_Everything.ForeColor = System.Drawing.Color.Red
        Me.Button_Clear_Everything.Location = New System.Drawing.Point(715, 180)
        Me.Button_Clear_Everything.Name = "Button_Clear_Everything"
        Me.Button_Clear_Everything.Size = New System.Drawing.Size(115, 44)
        Me.Button_Clear_Everything.TabIndex = 820
        Me.Button_Clear_Everything.Text = "Clear ALL Memories (not Cal Table)"
        Me.Button_Clear_Everything.UseVisualStyleBackColor = True
        '
        'Button_Reset
        '
        Me.Button_Reset.Location = New System.Drawing.Point(715, 228)
        Me.Button_Reset.Name = "Button_Reset"
        Me.Button_Reset.Size = New System.Drawing.Size(115, 25)
        Me.Button_Reset.TabIndex = 821
        Me.Button_Reset.Text = "RESET Console"
        Me.Button_Reset.UseVisualStyleBackColor = True
        '
        'Label_Pump_Status
        '
        Me.Label_Pump_Status.BackColor = System.Drawing.Color.White
        Me.Label_Pump_Status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Pump_Status.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Pump_Status.Location = New System.Drawing.Point(746, 97)
        Me.Label_Pump_Status.Name = "Label_Pump_Status"
        Me.Label_Pump_Status.Size = New System.Drawing.Size(74, 19)
        Me.Label_Pump_Status.TabIndex = 822
        Me.Label_Pump_Status.Text = "Pump ON"
        Me.Label_Pump_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Main_Valve
        '
        Me.Label_Main_Valve.BackColor = System.Drawing.Color.White
        Me.Label_Main_Valve.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Main_Valve.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Main_Valve.ForeColor = System.Drawing.Color.DarkCyan
        Me.Label_Main_Valve.Location = New System.Drawing.Point(786, 136)
        Me.Label_Main_Valve.Name = "Label_Main_Valve"
        Me.Label_Main_Valve.Size = New System.Drawing.Size(44, 16)
        Me.Label_Main_Valve.TabIndex = 824
        Me.Label_Main_Valve.Text = "100.1"
        Me.Label_Main_Valve.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_By_Pass
        '
        Me.Label_By_Pass.BackColor = System.Drawing.Color.White
        Me.Label_By_Pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_By_Pass.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_By_Pass.ForeColor = System.Drawing.Color.Firebrick
        Me.Label_By_Pass.Location = New System.Drawing.Point(735, 136)
        Me.Label_By_Pass.Name = "Label_By_Pass"
        Me.Label_By_Pass.Size = New System.Drawing.Size(45, 16)
        Me.Label_By_Pass.TabIndex = 823
        Me.Label_By_Pass.Text = "100.1"
        Me.Label_By_Pass.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Main_
        '
        Me.Label_Main_.BackColor = System.Drawing.Color.DarkCyan
        Me.Label_Main_.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Main_.ForeColor = System.Drawing.Color.White
        Me.Label_Main_.Location = New System.Drawing.Point(785, 116)
        Me.Label_Main_.Name = "Label_Main_"
        Me.Label_Main_.Size = New System.Drawing.Size(44, 20)
        Me.Label_Main_.TabIndex = 825
        Me.Label_Main_.Text = "Main"
        Me.Label_Main_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Bypass_
        '
        Me.Label_Bypass_.BackColor = System.Drawing.Color.Firebrick
        Me.Label_Bypass_.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label_Bypass_.ForeColor = System.Drawing.Color.White
        Me.Label_Bypass_.Location = New System.Drawing.Point(736, 116)
        Me.Label_Bypass_.Name = "Label_Bypass_"
        Me.Label_Bypass_.Size = New System.Drawing.Size(43, 20)
        Me.Label_Bypass_.TabIndex = 826
        Me.Label_Bypass_.Text = "BP"
        Me.Label_Bypass_.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Gi_201a_Base_Temperature
        '
        Me.Label_Gi_201a_Base_Temperature.BackColor = System.Drawing.Color.Honeydew
        Me.Label_Gi_201a_Base_Temperature.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_Gi_201a_Base_Temperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Gi_201a_Base_Temperature.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label_Gi_201a_Base_Temperature.Location = New System.Drawing.Point(661, 325)
        Me.Label_Gi_201a_Base_Temperature.Name = "Label_Gi_201a_Base_Temperature"
        Me.Label_Gi_201a_Base_Temperature.Size = New System.Drawing.Size(45, 22)
        Me.Label_Gi_201a_Base_Temperature.TabIndex = 827
        Me.Label_Gi_201a_Base_Temperature.Text = "120"
        Me.Label_Gi_201a_Base_Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.Location = New System.Drawing.Point(490, 328)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(167, 15)
        Me.Label23.TabIndex = 828
        Me.Label23.Text = "Gi_201a_Base_Temperature"
        '
        'Button_Clr_STATs
        '
        Me.Button_Clr_STATs.Location = New System.Drawing.Point(847, 243)
        Me.Button_Clr_STATs.Name = "Button_Clr_STATs"
        Me.Button_Clr_STATs.Size = New System.Drawing.Size(73, 25)
        Me.Button_Clr_STATs.TabIndex = 829
        Me.Button_Clr_STATs.Text = "Clr-STATs"
        Me.Button_Clr_STATs.UseVisualStyleBackColor = True
        '
        'CheckBox_Display_STATs
        '
        Me.CheckBox_Display_STATs.AutoSize = True
        Me.CheckBox_Display_STATs.BackColor = System.Drawing.Color.White
        Me.CheckBox_Display_STATs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Display_STATs.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CheckBox_Display_STATs.Location = New System.Drawing.Point(822, 268)
        Me.CheckBox_Display_STATs.Name = "CheckBox_Display_STATs"
        Me.CheckBox_Display_STATs.Size = New System.Drawing.Size(97, 17)
        Me.CheckBox_Display_STATs.TabIndex = 830
        Me.CheckBox_Display_STATs.Text = "Update STATs"
        Me.CheckBox_Display_STATs.UseVisualStyleBackColor = False
        '
        'Button_Clear_In_Buffer
        '
        Me.Button_Clear_In_Buffer.Location = New System.Drawing.Point(31, 578)
        Me.Button_Clear_In_Buffer.Name = "Button_Clear_In_Buffer"
        Me.Button_Clear_In_Buffer.Size = New System.Drawing.Size(73, 25)
        Me.Button_Clear_In_Buffer.TabIndex = 831
        Me.Button_Clear_In_Buffer.Text = "Clr-In-Buff"
        Me.Button_Clear_In_Buffer.UseVisualStyleBackColor = True
        '
        'Button_Lost_Connection
        '
        Me.Button_Lost_Connection.Location = New System.Drawing.Point(107, 578)
        Me.Button_Lost_Connection.Name = "Button_Lost_Connection"
        Me.Button_Lost_Connection.Size = New System.Drawing.Size(87, 25)
        Me.Button_Lost_Connection.TabIndex = 832
        Me.Button_Lost_Connection.Text = "Inbound_Stats"
        Me.Button_Lost_Connection.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(565, -2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 21)
        Me.Button1.TabIndex = 833
        Me.Button1.Text = "Don't Auto Launch DEBUG!"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button_Set_Mem_Slot
        '
        Me.Button_Set_Mem_Slot.Location = New System.Drawing.Point(629, 236)
        Me.Button_Set_Mem_Slot.Name = "Button_Set_Mem_Slot"
        Me.Button_Set_Mem_Slot.Size = New System.Drawing.Size(75, 23)
        Me.Button_Set_Mem_Slot.TabIndex = 834
        Me.Button_Set_Mem_Slot.Text = "Mem Slot"
        Me.Button_Set_Mem_Slot.UseVisualStyleBackColor = True
        '
        'Debug
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SlateBlue
        Me.ClientSize = New System.Drawing.Size(921, 788)
        Me.Controls.Add(Me.Button_Set_Mem_Slot)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button_Lost_Connection)
        Me.Controls.Add(Me.Button_Clear_In_Buffer)
        Me.Controls.Add(Me.CheckBox_Display_STATs)
        Me.Controls.Add(Me.Button_Clr_STATs)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label_Gi_201a_Base_Temperature)
        Me.Controls.Add(Me.CheckBox_Save2File)
        Me.Controls.Add(Me.Label_Bypass_)
        Me.Controls.Add(Me.Label_Main_)
        Me.Controls.Add(Me.Label_Main_Valve)
        Me.Controls.Add(Me.Label_By_Pass)
        Me.Controls.Add(Me.Label_Pump_Status)
        Me.Controls.Add(Me.Button_Reset)
        Me.Controls.Add(Me.Button_Clear_Everything)
        Me.Controls.Add(Me.TextBox_Test)
        Me.Controls.Add(Me.Label_Run_Stat)
        Me.Controls.Add(Me.Label_Console_Mode)
        Me.Controls.Add(Me.Button_Test)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button_Read_DBLs)
        Me.Controls.Add(Me.Label_Dbl)
        Me.Controls.Add(Me.TextBox_Read)
        Me.Controls.Add(Me.Button_ECmd)
        Me.Controls.Add(Me.TextBox_ECmd)
        Me.Controls.Add(Me.Button_Cmd_A_0)
        Me.Controls.Add(Me.Button_Cmd_A_1)
        Me.Controls.Add(Me.TextBox_Cmd_Debug)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label_D6)
        Me.Controls.Add(Me.Label_D5)
        Me.Controls.Add(Me.Label_D4)
        Me.Controls.Add(Me.Label_D3)
        Me.Controls.Add(Me.Label_D2)
        Me.Controls.Add(Me.Label_D1)
        Me.Controls.Add(Me.Label_Gi_Save_2_Console_Timer_Counter)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button_Console_Reset)
        Me.Controls.Add(Me.Button_Test_Sim_H)
        Me.Controls.Add(Me.Button_3)
        Me.Controls.Add(Me.Button_2)
        Me.Controls.Add(Me.Button_1)
        Me.Controls.Add(Me.Button_0)
        Me.Controls.Add(Me.Label_Gi_PWM_Bypass_Audit)
        Me.Controls.Add(Me.Label_Gi_PWM_Main_Audit)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Button_Debug_CMD4)
        Me.Controls.Add(Me.Label_Gi_Debug_TX_Str_len)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Button_View_Profile)
        Me.Controls.Add(Me.Button_Clr_Tx)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TextBox_Set_Mode)
        Me.Controls.Add(Me.Button_Set_Mode)
        Me.Controls.Add(Me.Label_PC_Block)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label_Test_Result)
        Me.Controls.Add(Me.Button_Read)
        Me.Controls.Add(Me.Button_Save)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button_Debug_Cmd)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label_Debug1)
        Me.Controls.Add(Me.Label_Debug1_)
        Me.Controls.Add(Me.Label_Next2a)
        Me.Controls.Add(Me.Label_Next2_)
        Me.Controls.Add(Me.Label_Status1)
        Me.Controls.Add(Me.Label_Status1_)
        Me.Controls.Add(Me.Label_next1)
        Me.Controls.Add(Me.Label_next1_)
        Me.Controls.Add(Me.Label_Status_Bits)
        Me.Controls.Add(Me.Label_Status_Bits_)
        Me.Controls.Add(Me.Label_ADCs)
        Me.Controls.Add(Me.Label_ADCs_)
        Me.Controls.Add(Me.Label_TCs)
        Me.Controls.Add(Me.Label_TCs_)
        Me.Controls.Add(Me.Label_Tx)
        Me.Controls.Add(Me.Button_Clr_DGM)
        Me.Controls.Add(Me.TextBox_Sim_Del_P_Val)
        Me.Controls.Add(Me.Button_Test2)
        Me.Controls.Add(Me.Label1)
        Me.MaximumSize = New System.Drawing.Size(937, 827)
        Me.MinimumSize = New System.Drawing.Size(937, 827)
        Me.Name = "Debug"
        Me.Text = "Debug"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button_Test2 As System.Windows.Forms.Button
    Friend WithEvents TextBox_Sim_Del_P_Val As System.Windows.Forms.TextBox
    Friend WithEvents Button_Clr_DGM As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label_Tx As System.Windows.Forms.Label
    Friend WithEvents CheckBox_Save2File As System.Windows.Forms.CheckBox
    Friend WithEvents Label_TCs_ As System.Windows.Forms.Label
    Friend WithEvents Label_TCs As System.Windows.Forms.Label
    Friend WithEvents Label_ADCs As System.Windows.Forms.Label
    Friend WithEvents Label_ADCs_ As System.Windows.Forms.Label
    Friend WithEvents Label_Status_Bits As System.Windows.Forms.Label
    Friend WithEvents Label_Status_Bits_ As System.Windows.Forms.Label
    Friend WithEvents Label_next1 As System.Windows.Forms.Label
    Friend WithEvents Label_next1_ As System.Windows.Forms.Label
    Friend WithEvents Label_Status1_ As System.Windows.Forms.Label
    Friend WithEvents Label_Status1 As System.Windows.Forms.Label
    Friend WithEvents Label_Next2a As System.Windows.Forms.Label
    Friend WithEvents Label_Next2_ As System.Windows.Forms.Label
    Friend WithEvents Label_Debug1 As System.Windows.Forms.Label
    Friend WithEvents Label_Debug1_ As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button_Debug_Cmd As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button_Save As System.Windows.Forms.Button
    Friend WithEvents Button_Read As System.Windows.Forms.Button
    Friend WithEvents Label_Test_Result As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label_PC_Block As System.Windows.Forms.Label
    Friend WithEvents Button_Set_Mode As System.Windows.Forms.Button
    Friend WithEvents TextBox_Set_Mode As System.Windows.Forms.TextBox
    Friend WithEvents Label_Console_Mode As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button_Clr_Tx As System.Windows.Forms.Button
    Friend WithEvents dlgOpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Button_View_Profile As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label_Gi_Debug_TX_Str_len As System.Windows.Forms.Label
    Friend WithEvents Button_Debug_CMD4 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label_Gi_PWM_Main_Audit As System.Windows.Forms.Label
    Friend WithEvents Label_Gi_PWM_Bypass_Audit As System.Windows.Forms.Label
    Friend WithEvents Button_0 As System.Windows.Forms.Button
    Friend WithEvents Button_1 As System.Windows.Forms.Button
    Friend WithEvents Button_2 As System.Windows.Forms.Button
    Friend WithEvents Button_3 As System.Windows.Forms.Button
    Friend WithEvents Button_Test_Sim_H As System.Windows.Forms.Button
    Friend WithEvents Button_Console_Reset As System.Windows.Forms.Button
    Friend WithEvents Label_Gi_Save_2_Console_Timer_Counter As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label_D3 As System.Windows.Forms.Label
    Friend WithEvents Label_D2 As System.Windows.Forms.Label
    Friend WithEvents Label_D1 As System.Windows.Forms.Label
    Friend WithEvents Label_D6 As System.Windows.Forms.Label
    Friend WithEvents Label_D5 As System.Windows.Forms.Label
    Friend WithEvents Label_D4 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox_Cmd_Debug As System.Windows.Forms.TextBox
    Friend WithEvents Button_Cmd_A_1 As System.Windows.Forms.Button
    Friend WithEvents Button_Cmd_A_0 As System.Windows.Forms.Button
    Friend WithEvents Button_ECmd As System.Windows.Forms.Button
    Friend WithEvents TextBox_ECmd As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_Read As System.Windows.Forms.TextBox
    Friend WithEvents Label_Dbl As System.Windows.Forms.Label
    Friend WithEvents Button_Read_DBLs As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Button_Test As System.Windows.Forms.Button
    Friend WithEvents Label_Run_Stat As System.Windows.Forms.Label
    Friend WithEvents TextBox_Test As System.Windows.Forms.TextBox
    Friend WithEvents Button_Clear_Everything As System.Windows.Forms.Button
    Friend WithEvents Button_Reset As System.Windows.Forms.Button
    Friend WithEvents Label_Pump_Status As System.Windows.Forms.Label
    Friend WithEvents Label_Main_Valve As System.Windows.Forms.Label
    Friend WithEvents Label_By_Pass As System.Windows.Forms.Label
    Friend WithEvents Label_Main_ As System.Windows.Forms.Label
    Friend WithEvents Label_Bypass_ As System.Windows.Forms.Label
    Friend WithEvents Label_Gi_201a_Base_Temperature As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Button_Clr_STATs As System.Windows.Forms.Button
    Friend WithEvents CheckBox_Display_STATs As System.Windows.Forms.CheckBox
    Friend WithEvents Button_Clear_In_Buffer As System.Windows.Forms.Button
    Friend WithEvents Button_Lost_Connection As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button_Set_Mem_Slot As System.Windows.Forms.Button
End Class
