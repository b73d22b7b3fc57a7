Partial Class WelteTra
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(WelteTra))
        Me.Label_Saved = New System.Windows.Forms.Label()
        Me.Timer_Main = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Fanboy = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_100ms = New System.Windows.Forms.Timer(Me.components)
        Me.dlgOpenFile = New System.Windows.Forms.OpenFileDialog()
        Me.Label_File_Name = New System.Windows.Forms.Label()
        Me.Tab_Monitor = New System.Windows.Forms.TabPage()
        Me.Panel_Sampling_Train = New System.Windows.Forms.Panel()
        Me.Label_DGM_VS_Del_H = New System.Windows.Forms.Label()
        Me.CheckBox_Enable_Manual = New System.Windows.Forms.CheckBox()
        Me.Panel_Zero = New System.Windows.Forms.Panel()
        Me.PictureBox_X = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label_Zero_Unit = New System.Windows.Forms.Label()
        Me.Label_Z_Vacuum = New System.Windows.Forms.Label()
        Me.Label_Z_Delta_H = New System.Windows.Forms.Label()
        Me.Label_Z_Delta_P = New System.Windows.Forms.Label()
        Me.CheckBox_Vacuum = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Delta_H = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Delta_P = New System.Windows.Forms.CheckBox()
        Me.Button_Zero = New System.Windows.Forms.Button()
        Me.Button_DGM_Change_Units = New System.Windows.Forms.Button()
        Me.CheckBox_Actual = New System.Windows.Forms.CheckBox()
        Me.Label_Base_Temperature_ = New System.Windows.Forms.Label()
        Me.CheckBox_ReCal_Tar_Del_H = New System.Windows.Forms.CheckBox()
        Me.Label_Re_Cal_Target_Del_H = New System.Windows.Forms.Label()
        Me.Label_Heater_Probe = New System.Windows.Forms.Label()
        Me.Label_Del_H_Target = New System.Windows.Forms.Label()
        Me.Label_TC_Unit = New System.Windows.Forms.Label()
        Me.Button_Zero_ = New System.Windows.Forms.Button()
        Me.Label_Adjust = New System.Windows.Forms.Label()
        Me.Button_Delta_H_Options = New System.Windows.Forms.Button()
        Me.Panel_Del_H = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button_Manual_Flow_Rate = New System.Windows.Forms.Button()
        Me.TextBox_Man_Flow_Rate = New System.Windows.Forms.TextBox()
        Me.Button_Del_H_Set = New System.Windows.Forms.Button()
        Me.TextBox_Set_Del_H = New System.Windows.Forms.TextBox()
        Me.Label_Del_H_Units = New System.Windows.Forms.Label()
        Me.Button_Del_H_Cancel = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Button_Del_H_Done = New System.Windows.Forms.Button()
        Me.Label_User_Selected1 = New System.Windows.Forms.Label()
        Me.Label_User_Selected2 = New System.Windows.Forms.Label()
        Me.Label_Probe = New System.Windows.Forms.Label()
        Me.Label_Oven = New System.Windows.Forms.Label()
        Me.Label_Filter = New System.Windows.Forms.Label()
        Me.Label_Heater_Filter = New System.Windows.Forms.Label()
        Me.Label_Heater_Oven = New System.Windows.Forms.Label()
        Me.Button_Change_Set_Temp = New System.Windows.Forms.Button()
        Me.Label_DGM_vs_Delta_H = New System.Windows.Forms.Label()
        Me.Panel_Change_Temp = New System.Windows.Forms.Panel()
        Me.Button_Temp_Done = New System.Windows.Forms.Button()
        Me.Label_OvenXX = New System.Windows.Forms.Label()
        Me.Label_FilterXX = New System.Windows.Forms.Label()
        Me.Label_Trap_Probe_Heater = New System.Windows.Forms.Label()
        Me.Button_Default_Temp = New System.Windows.Forms.Button()
        Me.Button_Change_Temp = New System.Windows.Forms.Button()
        Me.TextBox_Oven_Filter_Target = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Target = New System.Windows.Forms.TextBox()
        Me.Label_Oven_Filter_Current = New System.Windows.Forms.Label()
        Me.Label_Probe_Current = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button_Debug2 = New System.Windows.Forms.Button()
        Me.Label_Internal_Temp = New System.Windows.Forms.Label()
        Me.Label_Internal_ = New System.Windows.Forms.Label()
        Me.Label_Del_H_Target_ = New System.Windows.Forms.Label()
        Me.Label_Del_H_Target_Error = New System.Windows.Forms.Label()
        Me.Panel_ISO = New System.Windows.Forms.Panel()
        Me.ProgressBar_Fast_ISO = New System.Windows.Forms.ProgressBar()
        Me.Button_Debug_Auto_Flow = New System.Windows.Forms.Button()
        Me.Label_Flow_Control_Adjust = New System.Windows.Forms.Label()
        Me.Button_Flow_Control_Adjust = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label_Iso_Run = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label_Iso_Current = New System.Windows.Forms.Label()
        Me.Label_Iso_Last = New System.Windows.Forms.Label()
        Me.PictureBox_Fan1 = New System.Windows.Forms.PictureBox()
        Me.Label_Delta_P_ = New System.Windows.Forms.Label()
        Me.Label_Delta_H_ = New System.Windows.Forms.Label()
        Me.Label_Filter_ = New System.Windows.Forms.Label()
        Me.Label_Vac_Max = New System.Windows.Forms.Label()
        Me.Label_Vac = New System.Windows.Forms.Label()
        Me.Label_Vacuum = New System.Windows.Forms.Label()
        Me.Label_Vac_Unit = New System.Windows.Forms.Label()
        Me.Panel_Debug_Enabled2 = New System.Windows.Forms.Panel()
        Me.Button_Sim_Del_P = New System.Windows.Forms.Button()
        Me.Label_Del_P_Sim_Unit = New System.Windows.Forms.Label()
        Me.Label_Console_Mode2 = New System.Windows.Forms.Label()
        Me.Label_Flow_Tol = New System.Windows.Forms.Label()
        Me.TextBox_Sim_Del_P_Val = New System.Windows.Forms.TextBox()
        Me.Label_Internal = New System.Windows.Forms.Label()
        Me.Button_Debug = New System.Windows.Forms.Button()
        Me.Label_Max = New System.Windows.Forms.Label()
        Me.Label_Main_ = New System.Windows.Forms.Label()
        Me.Label_Main_Valve = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_TC_Spare = New System.Windows.Forms.Label()
        Me.Label_DT = New System.Windows.Forms.Label()
        Me.Panel_Main_buttons = New System.Windows.Forms.Panel()
        Me.Button_Main_UU = New System.Windows.Forms.Button()
        Me.Button_Main_U = New System.Windows.Forms.Button()
        Me.Button_Main_STOP = New System.Windows.Forms.Button()
        Me.Button_Main_D = New System.Windows.Forms.Button()
        Me.Button_Main_DD = New System.Windows.Forms.Button()
        Me.TrackBar_Main = New System.Windows.Forms.TrackBar()
        Me.Label_Close = New System.Windows.Forms.Label()
        Me.Label_Open = New System.Windows.Forms.Label()
        Me.Label_Baro_ = New System.Windows.Forms.Label()
        Me.Label_Water_Detector = New System.Windows.Forms.Label()
        Me.Label_Flow_Rate_Min = New System.Windows.Forms.Label()
        Me.Label_Flow_Rate_Unit = New System.Windows.Forms.Label()
        Me.Label_Stack_Velocity = New System.Windows.Forms.Label()
        Me.Label_Stack_Velocity_Unit = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label_Baro_Unit = New System.Windows.Forms.Label()
        Me.Label_Velocity = New System.Windows.Forms.Label()
        Me.Label_Baro = New System.Windows.Forms.Label()
        Me.Panel_bypass_buttons = New System.Windows.Forms.Panel()
        Me.Button_Bypass_STOP = New System.Windows.Forms.Button()
        Me.Button_Bypass_UU = New System.Windows.Forms.Button()
        Me.Button_Bypass_U = New System.Windows.Forms.Button()
        Me.Button_Bypass_D = New System.Windows.Forms.Button()
        Me.Button_Bypass_DD = New System.Windows.Forms.Button()
        Me.Panel_Pump_Cntl = New System.Windows.Forms.Panel()
        Me.Label_Pump_OFF = New System.Windows.Forms.Label()
        Me.Label_Pump_ON = New System.Windows.Forms.Label()
        Me.RadioButton_OFF = New System.Windows.Forms.RadioButton()
        Me.RadioButton_ON = New System.Windows.Forms.RadioButton()
        Me.Label_EXIT = New System.Windows.Forms.Label()
        Me.Label_Exit_TC = New System.Windows.Forms.Label()
        Me.Label_DGM_Unit = New System.Windows.Forms.Label()
        Me.Label_DGM_ = New System.Windows.Forms.Label()
        Me.Label_Delta_H_Unit = New System.Windows.Forms.Label()
        Me.Button_Unit = New System.Windows.Forms.Button()
        Me.Label_Delta_P = New System.Windows.Forms.Label()
        Me.Label_Delta_P_Unit = New System.Windows.Forms.Label()
        Me.Label_Delta_H = New System.Windows.Forms.Label()
        Me.Label_Stack = New System.Windows.Forms.Label()
        Me.Label_Stack_ = New System.Windows.Forms.Label()
        Me.Label_Probe_ = New System.Windows.Forms.Label()
        Me.Label_AUX = New System.Windows.Forms.Label()
        Me.Label_Sample_Line_ = New System.Windows.Forms.Label()
        Me.Label_Oven_ = New System.Windows.Forms.Label()
        Me.Label_Bypass_ = New System.Windows.Forms.Label()
        Me.TrackBar_Bypass = New System.Windows.Forms.TrackBar()
        Me.Label_By_Pass = New System.Windows.Forms.Label()
        Me.Label_DGM = New System.Windows.Forms.Label()
        Me.Label_TC_DGM = New System.Windows.Forms.Label()
        Me.Label_Base_Temperature = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Label_Mode = New System.Windows.Forms.Label()
        Me.Panel_Buttons_Main = New System.Windows.Forms.Panel()
        Me.Button_Clr_Alarm = New System.Windows.Forms.Button()
        Me.CheckBox_Pause_at_End_Pt = New System.Windows.Forms.CheckBox()
        Me.Button_Pause = New System.Windows.Forms.Button()
        Me.Button_Start = New System.Windows.Forms.Button()
        Me.Button_Leak_Test = New System.Windows.Forms.Button()
        Me.Button_Statistics = New System.Windows.Forms.Button()
        Me.Button_Save_Current = New System.Windows.Forms.Button()
        Me.TextBox_Notes = New System.Windows.Forms.TextBox()
        Me.Label_Notes = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label_Run_Pause = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_K_Type = New System.Windows.Forms.Label()
        Me.Label_K_Factor = New System.Windows.Forms.Label()
        Me.Panel_Traverse = New System.Windows.Forms.Panel()
        Me.Label_Current_Traverse_Pt = New System.Windows.Forms.Label()
        Me.Label_Current_Traverse = New System.Windows.Forms.Label()
        Me.Label_Time_Remained = New System.Windows.Forms.Label()
        Me.Label_Sample_Time = New System.Windows.Forms.Label()
        Me.Label_Est_Time_Rem = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label_Line = New System.Windows.Forms.Label()
        Me.Label_Current_Pt_ = New System.Windows.Forms.Label()
        Me.Label_Current_Pt = New System.Windows.Forms.Label()
        Me.Label_Current_PT_Time_Remd = New System.Windows.Forms.Label()
        Me.Label_Point_ = New System.Windows.Forms.Label()
        Me.Label_Current_Pt_Total = New System.Windows.Forms.Label()
        Me.Label_Port_ = New System.Windows.Forms.Label()
        Me.Label_Current_Port = New System.Windows.Forms.Label()
        Me.Label_Current_Point = New System.Windows.Forms.Label()
        Me.Label_Current_ = New System.Windows.Forms.Label()
        Me.Label_Next_ = New System.Windows.Forms.Label()
        Me.Label_Next_Port = New System.Windows.Forms.Label()
        Me.Label_Next_Point = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.Tab_Main = New System.Windows.Forms.TabPage()
        Me.Label_Mem_Slot = New System.Windows.Forms.Label()
        Me.Label_Job_Info = New System.Windows.Forms.Label()
        Me.Label_File_Name_M = New System.Windows.Forms.Label()
        Me.Panel_Job_Progress = New System.Windows.Forms.Panel()
        Me.Button_Job_Info = New System.Windows.Forms.Button()
        Me.CheckBox_Post_Leak_Test = New System.Windows.Forms.CheckBox()
        Me.Button_Export = New System.Windows.Forms.Button()
        Me.Label_Now = New System.Windows.Forms.Label()
        Me.Button_Pre_Console_Audit = New System.Windows.Forms.Button()
        Me.CheckBox_Job_Info = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Pre_Console_Audit = New System.Windows.Forms.CheckBox()
        Me.Button_Sample_Data = New System.Windows.Forms.Button()
        Me.Button_Other_Pre_Test_Data = New System.Windows.Forms.Button()
        Me.CheckBox_Other_Pre_Test_Data = New System.Windows.Forms.CheckBox()
        Me.Button_Post_Leak_Test = New System.Windows.Forms.Button()
        Me.Button_Pre_Leak_Tests = New System.Windows.Forms.Button()
        Me.CheckBox_Method_1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Sample_Data = New System.Windows.Forms.CheckBox()
        Me.Button_Method_1 = New System.Windows.Forms.Button()
        Me.CheckBox_Method_2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox_Pre_Leak_Test = New System.Windows.Forms.CheckBox()
        Me.Button_Method_2 = New System.Windows.Forms.Button()
        Me.Button_K_Factor = New System.Windows.Forms.Button()
        Me.CheckBox_K_Factor_Calculation = New System.Windows.Forms.CheckBox()
        Me.Button_Nozzle_Size = New System.Windows.Forms.Button()
        Me.CheckBox_Nozzle_Size_Selection = New System.Windows.Forms.CheckBox()
        Me.Label_Uploading_Firmware = New System.Windows.Forms.Label()
        Me.TextBox_Upload = New System.Windows.Forms.TextBox()
        Me.Label_Version = New System.Windows.Forms.Label()
        Me.Button_Main_End = New System.Windows.Forms.Button()
        Me.Label_ROM_ID = New System.Windows.Forms.Label()
        Me.Label_Now_Hidden = New System.Windows.Forms.Label()
        Me.Panel_Rt_Buttons = New System.Windows.Forms.Panel()
        Me.Button_Connect = New System.Windows.Forms.Button()
        Me.Label_Method = New System.Windows.Forms.Label()
        Me.Button_Same_Test = New System.Windows.Forms.Button()
        Me.Button_Save_Project = New System.Windows.Forms.Button()
        Me.Button_New_Project = New System.Windows.Forms.Button()
        Me.Button_Config_Util = New System.Windows.Forms.Button()
        Me.Button_Load_Project = New System.Windows.Forms.Button()
        Me.Panel_Company = New System.Windows.Forms.Panel()
        Me.Alerts = New System.Windows.Forms.TabPage()
        Me.Label_Alr_Water = New System.Windows.Forms.Label()
        Me.Label_Alr_Internal = New System.Windows.Forms.Label()
        Me.Label_Alr_DGM = New System.Windows.Forms.Label()
        Me.Label_Alr_Sample_Line = New System.Windows.Forms.Label()
        Me.Label_Alr_Exit = New System.Windows.Forms.Label()
        Me.Label_Alr_Filter = New System.Windows.Forms.Label()
        Me.Label_Alr_Oven = New System.Windows.Forms.Label()
        Me.Label_Alr_Probe = New System.Windows.Forms.Label()
        Me.Label_Alr_Stack = New System.Windows.Forms.Label()
        Me.Label_Alr_Del_H = New System.Windows.Forms.Label()
        Me.Label_Alr_Del_P = New System.Windows.Forms.Label()
        Me.Label_Alr_Vac = New System.Windows.Forms.Label()
        Me.Label_Alr_Iso = New System.Windows.Forms.Label()
        Me.CheckBox_Enable_Audible = New System.Windows.Forms.CheckBox()
        Me.Button_Clr_Alarm_ = New System.Windows.Forms.Button()
        Me.Label_Tol_Temp = New System.Windows.Forms.Label()
        Me.Button_Al_Cancel = New System.Windows.Forms.Button()
        Me.Button_Notification = New System.Windows.Forms.Button()
        Me.Button_Disable_All = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button_Accept = New System.Windows.Forms.Button()
        Me.Panel_1 = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TextBox_Flow_Delay = New System.Windows.Forms.TextBox()
        Me.Label_Curr_Delta_H = New System.Windows.Forms.Label()
        Me.Label_Curr_Delta_P = New System.Windows.Forms.Label()
        Me.Label_Curr_Hi_Vac = New System.Windows.Forms.Label()
        Me.Label_Curr_Flow_Tol = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox_Delta_P_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Delta_H_Lo = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label_Delay = New System.Windows.Forms.Label()
        Me.Label__Delta_H = New System.Windows.Forms.Label()
        Me.TextBox_Vac_Hi = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Proportional = New System.Windows.Forms.Label()
        Me.Label_Auto_Reset_Sec = New System.Windows.Forms.Label()
        Me.Label_Auto_Reset = New System.Windows.Forms.Label()
        Me.Label_Delay_Sec = New System.Windows.Forms.Label()
        Me.Label__Delta_P = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox_Delta_H_Hi = New System.Windows.Forms.TextBox()
        Me.Label_Action = New System.Windows.Forms.Label()
        Me.TextBox_Delta_H_Reset = New System.Windows.Forms.TextBox()
        Me.Label_High_Vac = New System.Windows.Forms.Label()
        Me.TextBox_Delta_H_Delay = New System.Windows.Forms.TextBox()
        Me.ComboBox_Vac_Action = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Delta_H_Action = New System.Windows.Forms.ComboBox()
        Me.Label_Hi_Vac = New System.Windows.Forms.Label()
        Me.TextBox_Delta_P_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_Vac_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_Delta_P_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_Vac_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_Delta_P_Delay = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox_Delta_P_Action = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Flow_Action = New System.Windows.Forms.ComboBox()
        Me.TextBox_Flow_Tol = New System.Windows.Forms.TextBox()
        Me.TextBox_Flow_Reset = New System.Windows.Forms.TextBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton_AL_Disabled = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.RadioButton_AL_Enabled = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Panel_2 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label_Water_Detected = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_Console_Internal = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_DGM = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_Sample_Line = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_Impinger = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_Filter = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_Oven = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_Probe = New System.Windows.Forms.Label()
        Me.Label_Curr_TC_Stack = New System.Windows.Forms.Label()
        Me.ComboBox_Water_Action = New System.Windows.Forms.ComboBox()
        Me.TextBox_Returned_Reset = New System.Windows.Forms.TextBox()
        Me.Label_Return_From_AC_Fail = New System.Windows.Forms.Label()
        Me.TextBox_Probe_Delay = New System.Windows.Forms.TextBox()
        Me.Label_AL_TC_Stack = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBox_Stack_Action = New System.Windows.Forms.ComboBox()
        Me.TextBox_Hotbox_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_Stack_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_Stack_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_Hotbox_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Reset = New System.Windows.Forms.TextBox()
        Me.ComboBox_Probe_Action = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Hotbox_Action = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Filter_Action = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Impinger_Action = New System.Windows.Forms.ComboBox()
        Me.TextBox_Impinger_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_Impinger_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_Hotbox_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Stack_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Stack_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Probe_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_Hotbox_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Filter_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_Impinger_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Impinger_Hi = New System.Windows.Forms.TextBox()
        Me.ComboBox_DGM_Action = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox_Internal_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_Internal_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_SampleLine_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_SampleLine_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_SampleLine_Hi = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Reset = New System.Windows.Forms.TextBox()
        Me.TextBox_SampleLine_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Internal_Delay = New System.Windows.Forms.TextBox()
        Me.TextBox_DGM_Lo = New System.Windows.Forms.TextBox()
        Me.TextBox_Internal_Reset = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ComboBox_SampleLine_Action = New System.Windows.Forms.ComboBox()
        Me.ComboBox_Internal_Action = New System.Windows.Forms.ComboBox()
        Me.AlarmInfo = New System.Windows.Forms.Label()
        Me.dlgSaveFile = New System.Windows.Forms.SaveFileDialog()
        Me.Tab_Monitor.SuspendLayout()
        Me.Panel_Sampling_Train.SuspendLayout()
        Me.Panel_Zero.SuspendLayout()
        CType(Me.PictureBox_X, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Del_H.SuspendLayout()
        Me.Panel_Change_Temp.SuspendLayout()
        Me.Panel_ISO.SuspendLayout()
        CType(Me.PictureBox_Fan1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Debug_Enabled2.SuspendLayout()
        Me.Panel_Main_buttons.SuspendLayout()
        CType(Me.TrackBar_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_bypass_buttons.SuspendLayout()
        Me.Panel_Pump_Cntl.SuspendLayout()
        CType(Me.TrackBar_Bypass, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel_Buttons_Main.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel_Traverse.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.Tab_Main.SuspendLayout()
        Me.Panel_Job_Progress.SuspendLayout()
        Me.Panel_Rt_Buttons.SuspendLayout()
        Me.Alerts.SuspendLayout()
        Me.Panel_1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel_2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label_Saved
        '
        Me.Label_Saved.BackColor = System.Drawing.Color.Transparent
        Me.Label_Saved.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Saved.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label_Saved.Location = New System.Drawing.Point(72, 380)
        Me.Label_Saved.Name = "Label_Saved"
        Me.Label_Saved.Size = New System.Drawing.Size(79, 24)
        Me.Label_Saved.TabIndex = 819
        Me.Label_Saved.Text = "(Saving...)"
        Me.Label_Saved.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer_Main
        '
        Me.Timer_Main.Enabled = True
        Me.Timer_Main.Interval = 99999
        '
        'Timer_Fanboy
        '
        Me.Timer_Fanboy.Enabled = True
        Me.Timer_Fanboy.Interval = 105
        '
        'Timer_100ms
        '
        Me.Timer_100ms.Enabled = True
        '
        'dlgOpenFile
        '
        Me.dlgOpenFile.Filter = "Text Files|*.txt|All Files|*.*"
        Me.dlgOpenFile.FilterIndex = 2
        '
        'Label_File_Name
        '
        Me.Label_File_Name.BackColor = System.Drawing.Color.Gainsboro
        Me.Label_File_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label_File_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_File_Name.ForeColor = System.Drawing.Color.Black
        Me.Label_File_Name.Location = New System.Drawing.Point(-1, 512)
        Me.Label_File_Name.Name = "Label_File_Name"
        Me.Label_File_Name.Size = New System.Drawing.Size(700, 29)
        Me.Label_File_Name.TabIndex = 712
        '
        'Tab_Monitor
        '
        Me.Tab_Monitor.Controls.Add(Me.Label_File_Name)
        Me.Tab_Monitor.Controls.Add(Me.Panel_Sampling_Train)
        Me.Tab_Monitor.Controls.Add(Me.Panel7)
        Me.Tab_Monitor.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tab_Monitor.Location = New System.Drawing.Point(4, 29)
        Me.Tab_Monitor.Name = "Tab_Monitor"
        Me.Tab_Monitor.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_Monitor.Size = New System.Drawing.Size(953, 535)
        Me.Tab_Monitor.TabIndex = 0
        Me.Tab_Monitor.Text = "Monitor"
        Me.Tab_Monitor.UseVisualStyleBackColor = True
        '
        'Panel_Sampling_Train
        '
        Me.Panel_Sampling_Train.BackColor = System.Drawing.Color.Transparent
        Me.Panel_Sampling_Train.BackgroundImage = CType(resources.GetObject("Panel_Sampling_Train.BackgroundImage"), System.Drawing.Image)
        Me.Panel_Sampling_Train.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel_Sampling_Train.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_DGM_VS_Del_H)
        Me.Panel_Sampling_Train.Controls.Add(Me.CheckBox_Enable_Manual)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_Zero)
        Me.Panel_Sampling_Train.Controls.Add(Me.Button_DGM_Change_Units)
        Me.Panel_Sampling_Train.Controls.Add(Me.CheckBox_Actual)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Base_Temperature_)
        Me.Panel_Sampling_Train.Controls.Add(Me.CheckBox_ReCal_Tar_Del_H)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Re_Cal_Target_Del_H)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Heater_Probe)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Del_H_Target)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_TC_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Button_Zero_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Adjust)
        Me.Panel_Sampling_Train.Controls.Add(Me.Button_Delta_H_Options)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_Del_H)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_User_Selected1)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_User_Selected2)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Probe)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Oven)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Filter)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Heater_Filter)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Heater_Oven)
        Me.Panel_Sampling_Train.Controls.Add(Me.Button_Change_Set_Temp)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_DGM_vs_Delta_H)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_Change_Temp)
        Me.Panel_Sampling_Train.Controls.Add(Me.Button_Debug2)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Internal_Temp)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Internal_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Del_H_Target_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Del_H_Target_Error)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_ISO)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Delta_P_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Delta_H_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Filter_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Vac_Max)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Vac)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Vacuum)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Vac_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_Debug_Enabled2)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Max)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Main_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Main_Valve)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label2)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_TC_Spare)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_DT)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_Main_buttons)
        Me.Panel_Sampling_Train.Controls.Add(Me.TrackBar_Main)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Close)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Open)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Baro_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Water_Detector)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Flow_Rate_Min)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Flow_Rate_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Stack_Velocity)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Stack_Velocity_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label45)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Baro_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Velocity)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Baro)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_bypass_buttons)
        Me.Panel_Sampling_Train.Controls.Add(Me.Panel_Pump_Cntl)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_EXIT)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Exit_TC)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_DGM_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_DGM_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Delta_H_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Button_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Delta_P)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Delta_P_Unit)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Delta_H)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Stack)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Stack_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Probe_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_AUX)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Sample_Line_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Oven_)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Bypass_)
        Me.Panel_Sampling_Train.Controls.Add(Me.TrackBar_Bypass)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_By_Pass)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_DGM)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_TC_DGM)
        Me.Panel_Sampling_Train.Controls.Add(Me.Label_Base_Temperature)
        Me.Panel_Sampling_Train.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Sampling_Train.Location = New System.Drawing.Point(-2, -1)
        Me.Panel_Sampling_Train.Name = "Panel_Sampling_Train"
        Me.Panel_Sampling_Train.Size = New System.Drawing.Size(701, 514)
        Me.Panel_Sampling_Train.TabIndex = 2
        '
        'Label_DGM_VS_Del_H
        '
        Me.Label_DGM_VS_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_DGM_VS_Del_H.ForeColor = System.Drawing.Color.White
        Me.Label_DGM_VS_Del_H.Location = New System.Drawing.Point(483, 489)
        Me.Label_DGM_VS_Del_H.Name = "Label_DGM_VS_Del_H"
        Me.Label_DGM_VS_Del_H.Size = New System.Drawing.Size(162, 20)
        Me.Label_DGM_VS_Del_H.TabIndex = 830
        Me.Label_DGM_VS_Del_H.Text = "DGM vs. Delta_H Audit:"
        Me.Label_DGM_VS_Del_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_DGM_VS_Del_H.Visible = False
        '
        'CheckBox_Enable_Manual
        '
        Me.CheckBox_Enable_Manual.AutoSize = True
        Me.CheckBox_Enable_Manual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Enable_Manual.Location = New System.Drawing.Point(481, 493)
        Me.CheckBox_Enable_Manual.Name = "CheckBox_Enable_Manual"
        Me.CheckBox_Enable_Manual.Size = New System.Drawing.Size(173, 19)
        Me.CheckBox_Enable_Manual.TabIndex = 853
        Me.CheckBox_Enable_Manual.Text = "Enable Manual Control"
        Me.CheckBox_Enable_Manual.UseVisualStyleBackColor = True
        Me.CheckBox_Enable_Manual.Visible = False
        '
        'Panel_Zero
        '
        Me.Panel_Zero.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel_Zero.Controls.Add(Me.PictureBox_X)
        Me.Panel_Zero.Controls.Add(Me.Label21)
        Me.Panel_Zero.Controls.Add(Me.Label_Zero_Unit)
        Me.Panel_Zero.Controls.Add(Me.Label_Z_Vacuum)
        Me.Panel_Zero.Controls.Add(Me.Label_Z_Delta_H)
        Me.Panel_Zero.Controls.Add(Me.Label_Z_Delta_P)
        Me.Panel_Zero.Controls.Add(Me.CheckBox_Vacuum)
        Me.Panel_Zero.Controls.Add(Me.CheckBox_Delta_H)
        Me.Panel_Zero.Controls.Add(Me.CheckBox_Delta_P)
        Me.Panel_Zero.Controls.Add(Me.Button_Zero)
        Me.Panel_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Zero.Location = New System.Drawing.Point(97, 28)
        Me.Panel_Zero.Name = "Panel_Zero"
        Me.Panel_Zero.Size = New System.Drawing.Size(197, 160)
        Me.Panel_Zero.TabIndex = 845
        Me.Panel_Zero.Visible = False
        '
        'PictureBox_X
        '
        Me.PictureBox_X.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PictureBox_X.BackgroundImage = CType(resources.GetObject("PictureBox_X.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox_X.Location = New System.Drawing.Point(178, 0)
        Me.PictureBox_X.Name = "PictureBox_X"
        Me.PictureBox_X.Size = New System.Drawing.Size(19, 20)
        Me.PictureBox_X.TabIndex = 745
        Me.PictureBox_X.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(11, 4)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(162, 20)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "ZERO Transducers"
        '
        'Label_Zero_Unit
        '
        Me.Label_Zero_Unit.BackColor = System.Drawing.Color.Transparent
        Me.Label_Zero_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Zero_Unit.Location = New System.Drawing.Point(59, 21)
        Me.Label_Zero_Unit.Name = "Label_Zero_Unit"
        Me.Label_Zero_Unit.Size = New System.Drawing.Size(90, 20)
        Me.Label_Zero_Unit.TabIndex = 744
        Me.Label_Zero_Unit.Text = "in-Hg"
        Me.Label_Zero_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Z_Vacuum
        '
        Me.Label_Z_Vacuum.Location = New System.Drawing.Point(116, 99)
        Me.Label_Z_Vacuum.Name = "Label_Z_Vacuum"
        Me.Label_Z_Vacuum.Size = New System.Drawing.Size(45, 16)
        Me.Label_Z_Vacuum.TabIndex = 507
        Me.Label_Z_Vacuum.Text = ".02"
        Me.Label_Z_Vacuum.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Z_Delta_H
        '
        Me.Label_Z_Delta_H.Location = New System.Drawing.Point(116, 73)
        Me.Label_Z_Delta_H.Name = "Label_Z_Delta_H"
        Me.Label_Z_Delta_H.Size = New System.Drawing.Size(45, 16)
        Me.Label_Z_Delta_H.TabIndex = 506
        Me.Label_Z_Delta_H.Text = ".02"
        Me.Label_Z_Delta_H.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Z_Delta_P
        '
        Me.Label_Z_Delta_P.Location = New System.Drawing.Point(116, 48)
        Me.Label_Z_Delta_P.Name = "Label_Z_Delta_P"
        Me.Label_Z_Delta_P.Size = New System.Drawing.Size(45, 16)
        Me.Label_Z_Delta_P.TabIndex = 505
        Me.Label_Z_Delta_P.Text = ".02"
        Me.Label_Z_Delta_P.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox_Vacuum
        '
        Me.CheckBox_Vacuum.AutoSize = True
        Me.CheckBox_Vacuum.Checked = True
        Me.CheckBox_Vacuum.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Vacuum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Vacuum.Location = New System.Drawing.Point(38, 99)
        Me.CheckBox_Vacuum.Name = "CheckBox_Vacuum"
        Me.CheckBox_Vacuum.Size = New System.Drawing.Size(76, 20)
        Me.CheckBox_Vacuum.TabIndex = 504
        Me.CheckBox_Vacuum.Text = "Vacuum"
        Me.CheckBox_Vacuum.UseVisualStyleBackColor = True
        '
        'CheckBox_Delta_H
        '
        Me.CheckBox_Delta_H.AutoSize = True
        Me.CheckBox_Delta_H.Checked = True
        Me.CheckBox_Delta_H.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Delta_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Delta_H.Location = New System.Drawing.Point(38, 73)
        Me.CheckBox_Delta_H.Name = "CheckBox_Delta_H"
        Me.CheckBox_Delta_H.Size = New System.Drawing.Size(73, 20)
        Me.CheckBox_Delta_H.TabIndex = 503
        Me.CheckBox_Delta_H.Text = "Delta-H"
        Me.CheckBox_Delta_H.UseVisualStyleBackColor = True
        '
        'CheckBox_Delta_P
        '
        Me.CheckBox_Delta_P.AutoSize = True
        Me.CheckBox_Delta_P.Checked = True
        Me.CheckBox_Delta_P.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Delta_P.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Delta_P.Location = New System.Drawing.Point(38, 47)
        Me.CheckBox_Delta_P.Name = "CheckBox_Delta_P"
        Me.CheckBox_Delta_P.Size = New System.Drawing.Size(72, 20)
        Me.CheckBox_Delta_P.TabIndex = 502
        Me.CheckBox_Delta_P.Text = "Delta-P"
        Me.CheckBox_Delta_P.UseVisualStyleBackColor = True
        '
        'Button_Zero
        '
        Me.Button_Zero.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Zero.Location = New System.Drawing.Point(64, 124)
        Me.Button_Zero.Name = "Button_Zero"
        Me.Button_Zero.Size = New System.Drawing.Size(75, 28)
        Me.Button_Zero.TabIndex = 501
        Me.Button_Zero.Text = "Zero"
        Me.Button_Zero.UseVisualStyleBackColor = True
        '
        'Button_DGM_Change_Units
        '
        Me.Button_DGM_Change_Units.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_DGM_Change_Units.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_DGM_Change_Units.Location = New System.Drawing.Point(189, 398)
        Me.Button_DGM_Change_Units.Margin = New System.Windows.Forms.Padding(0)
        Me.Button_DGM_Change_Units.Name = "Button_DGM_Change_Units"
        Me.Button_DGM_Change_Units.Size = New System.Drawing.Size(86, 20)
        Me.Button_DGM_Change_Units.TabIndex = 810
        Me.Button_DGM_Change_Units.Text = "Change Unit"
        Me.Button_DGM_Change_Units.UseVisualStyleBackColor = True
        '
        'CheckBox_Actual
        '
        Me.CheckBox_Actual.AutoSize = True
        Me.CheckBox_Actual.Checked = True
        Me.CheckBox_Actual.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox_Actual.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_Actual.ForeColor = System.Drawing.Color.DarkGreen
        Me.CheckBox_Actual.Location = New System.Drawing.Point(198, 458)
        Me.CheckBox_Actual.Name = "CheckBox_Actual"
        Me.CheckBox_Actual.Size = New System.Drawing.Size(64, 20)
        Me.CheckBox_Actual.TabIndex = 852
        Me.CheckBox_Actual.Text = "Actual"
        Me.CheckBox_Actual.UseVisualStyleBackColor = True
        '
        'Label_Base_Temperature_
        '
        Me.Label_Base_Temperature_.AutoSize = True
        Me.Label_Base_Temperature_.BackColor = System.Drawing.Color.White
        Me.Label_Base_Temperature_.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Base_Temperature_.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Base_Temperature_.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_Base_Temperature_.Location = New System.Drawing.Point(75, 144)
        Me.Label_Base_Temperature_.Name = "Label_Base_Temperature_"
        Me.Label_Base_Temperature_.Size = New System.Drawing.Size(45, 26)
        Me.Label_Base_Temperature_.TabIndex = 848
        Me.Label_Base_Temperature_.Text = "123"
        Me.Label_Base_Temperature_.Visible = False
        '
        'CheckBox_ReCal_Tar_Del_H
        '
        Me.CheckBox_ReCal_Tar_Del_H.AutoSize = True
        Me.CheckBox_ReCal_Tar_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_ReCal_Tar_Del_H.Location = New System.Drawing.Point(172, 482)
        Me.CheckBox_ReCal_Tar_Del_H.Name = "CheckBox_ReCal_Tar_Del_H"
        Me.CheckBox_ReCal_Tar_Del_H.Size = New System.Drawing.Size(15, 14)
        Me.CheckBox_ReCal_Tar_Del_H.TabIndex = 851
        Me.CheckBox_ReCal_Tar_Del_H.UseVisualStyleBackColor = True
        Me.CheckBox_ReCal_Tar_Del_H.Visible = False
        '
        'Label_Re_Cal_Target_Del_H
        '
        Me.Label_Re_Cal_Target_Del_H.BackColor = System.Drawing.Color.Transparent
        Me.Label_Re_Cal_Target_Del_H.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Re_Cal_Target_Del_H.ForeColor = System.Drawing.Color.Blue
        Me.Label_Re_Cal_Target_Del_H.Location = New System.Drawing.Point(173, 473)
        Me.Label_Re_Cal_Target_Del_H.Name = "Label_Re_Cal_Target_Del_H"
        Me.Label_Re_Cal_Target_Del_H.Size = New System.Drawing.Size(117, 46)
        Me.Label_Re_Cal_Target_Del_H.TabIndex = 850
        Me.Label_Re_Cal_Target_Del_H.Text = "Re-Calculate Target Delta-H"
        Me.Label_Re_Cal_Target_Del_H.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_Re_Cal_Target_Del_H.Visible = False
        '
        'Label_Heater_Probe
        '
        Me.Label_Heater_Probe.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Heater_Probe.ForeColor = System.Drawing.Color.Maroon
        Me.Label_Heater_Probe.Location = New System.Drawing.Point(224, 70)
        Me.Label_Heater_Probe.Name = "Label_Heater_Probe"
        Me.Label_Heater_Probe.Size = New System.Drawing.Size(11, 9)
        Me.Label_Heater_Probe.TabIndex = 836
        Me.Label_Heater_Probe.Text = "*"
        Me.Label_Heater_Probe.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label_Heater_Probe.Visible = False
        '
        'Label_Del_H_Target
        '
        Me.Label_Del_H_Target.BackColor = System.Drawing.Color.Transparent
        Me.Label_Del_H_Target.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_Del_H_Target.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_H_Target.ForeColor = System.Drawing.Color.Red
        Me.Label_Del_H_Target.Location = New System.Drawing.Point(104, 473)
        Me.Label_Del_H_Target.Name = "Label_Del_H_Target"
        Me.Label_Del_H_Target.Size = New System.Drawing.Size(60, 22)
        Me.Label_Del_H_Target.TabIndex = 679
        Me.Label_Del_H_Target.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_TC_Unit
        '
        Me.Label_TC_Unit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label_TC_Unit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label_TC_Unit.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_TC_Unit.ForeColor = System.Drawing.Color.SaddleBrown
        Me.Label_TC_Unit.Location = New System.Drawing.Point(416, 20)
        Me.Label_TC_Unit.Name = "Label_TC_Unit"
        Me.Label_TC_Unit.Size = New System.Drawing.Size(45, 28)
        Me.Label_TC_Unit.TabIndex = 684
        Me.Label_TC_Unit.Text = "(°C)"
        Me.Label_TC_Unit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_Zero_
        '
        Me.Button_Zero_.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Zero_.Location = New System.Drawing.Point(278, 246)
        Me.Button_Zero_.Name = "Button_Zero_"
        Me.Button_Zero_.Size = New System.Drawing.Size(62, 21)
        Me.Button_Zero_.TabIndex = 846
        Me.Button_Zero_.Text = "Zero"
        Me.Button_Zero_.UseVisualStyleBackColor = True
        '
        'Label_Adjust
        '
        Me.Label_Adjust.BackColor = System.Drawing.Color.Transparent
        Me.Label_Adjust.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Adjust.ForeColor = System.Drawing.Color.Blue
        Me.Label_Adjust.Location = New System.Drawing.Point(166, 477)
        Me.Label_Adjust.Name = "Label_Adjust"
        Me.Label_Adjust.Size = New System.Drawing.Size(143, 20)
        Me.Label_Adjust.TabIndex = 844
        Me.Label_Adjust.Text = "------------------------------------"
        Me.Label_Adjust.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label_Adjust.Visible = False
        '
        'Button_Delta_H_Options
        '
        Me.Button_Delta_H_Options.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Delta_H_Options.ForeColor = System.Drawing.Color.DarkGreen
        Me.Button_Delta_H_Options.Location = New System.Drawing.Point(8, 406)
        Me.Button_Delta_H_Options.Name = "Button_Delta_H_Options"
        Me.Button_Delta_H_Options.Size = New System.Drawing.Size(71, 35)
        Me.Button_Delta_H_Options.TabIndex = 839
        Me.Button_Delta_H_Options.Text = "Manual Options"
        Me.Button_Delta_H_Options.UseVisualStyleBackColor = True
        '
        'Panel_Del_H
        '
        Me.Panel_Del_H.BackColor = System.Drawing.Color.Aquamarine
        Me.Panel_Del_H.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Del_H.Controls.Add(Me.Label3)
        Me.Panel_Del_H.Controls.Add(Me.Button_Manual_Flow_Rate)
        Me.Panel_Del_H.Controls.Add(Me.TextBox_Man_Flow_Rate)
        Me.Panel_Del_H.Controls.Add(Me.Button_Del_H_Set)
        Me.Panel_Del_H.Controls.Add(Me.TextBox_Set_Del_H)
        Me.Panel_Del_H.Controls.Add(Me.Label_Del_H_Units)
        Me.Panel_Del_H.Controls.Add(Me.Button_Del_H_Cancel)
        Me.Panel_Del_H.Controls.Add(Me.Label34)
        Me.Panel_Del_H.Controls.Add(Me.Button_Del_H_Done)
        Me.Panel_Del_H.Location = New System.Drawing.Point(2, 282)
        Me.Panel_Del_H.Name = "Panel_Del_H"
        Me.Panel_Del_H.Size = New System.Drawing.Size(189, 126)
        Me.Panel_Del_H.TabIndex = 842
        Me.Panel_Del_H.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(9, 51)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 17)
        Me.Label3.TabIndex = 847
        Me.Label3.Text = "------ OR ------"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button_Manual_Flow_Rate
        '
        Me.Button_Manual_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Manual_Flow_Rate.ForeColor = System.Drawing.Color.Blue
        Me.Button_Manual_Flow_Rate.Location = New System.Drawing.Point(49, 70)
        Me.Button_Manual_Flow_Rate.Name = "Button_Manual_Flow_Rate"
        Me.Button_Manual_Flow_Rate.Size = New System.Drawing.Size(60, 25)
        Me.Button_Manual_Flow_Rate.TabIndex = 846
        Me.Button_Manual_Flow_Rate.TabStop = False
        Me.Button_Manual_Flow_Rate.Text = "LPM"
        Me.Button_Manual_Flow_Rate.UseVisualStyleBackColor = True
        '
        'TextBox_Man_Flow_Rate
        '
        Me.TextBox_Man_Flow_Rate.BackColor = System.Drawing.Color.White
        Me.TextBox_Man_Flow_Rate.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Man_Flow_Rate.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Man_Flow_Rate.Location = New System.Drawing.Point(3, 72)
        Me.TextBox_Man_Flow_Rate.Name = "TextBox_Man_Flow_Rate"
        Me.TextBox_Man_Flow_Rate.Size = New System.Drawing.Size(47, 22)
        Me.TextBox_Man_Flow_Rate.TabIndex = 845
        Me.TextBox_Man_Flow_Rate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_Del_H_Set
        '
        Me.Button_Del_H_Set.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_Del_H_Set.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button_Del_H_Set.Location = New System.Drawing.Point(49, 26)
        Me.Button_Del_H_Set.Name = "Button_Del_H_Set"
        Me.Button_Del_H_Set.Size = New System.Drawing.Size(61, 25)
        Me.Button_Del_H_Set.TabIndex = 719
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
