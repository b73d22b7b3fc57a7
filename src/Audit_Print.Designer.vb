Partial Class Audit_Print
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel_Main = New System.Windows.Forms.Panel
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_Audit = New System.Windows.Forms.Panel
        Me.Label_Console_Info = New System.Windows.Forms.Label
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min8 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref8 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max8 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con8 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result8 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Panel166 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min14 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref14 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max14 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con14 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result14 = New System.Windows.Forms.Label
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min13 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref13 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max13 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con13 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result13 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min12 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref12 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max12 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con12 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result12 = New System.Windows.Forms.Label
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min11 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref11 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max11 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con11 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result11 = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min10 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref10 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max10 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con10 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result10 = New System.Windows.Forms.Label
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min9 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref9 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max9 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con9 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result9 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Panel_DGM_B = New System.Windows.Forms.Panel
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_3 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label_WTM_Total3 = New System.Windows.Forms.Label
        Me.TextBox_WTM_Gamma3 = New System.Windows.Forms.TextBox
        Me.Label_Encoder3 = New System.Windows.Forms.Label
        Me.TextBox_Vol2Test3 = New System.Windows.Forms.TextBox
        Me.Label_DGM_Result3 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label_Diff3 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label_WTM_TC_Avg3 = New System.Windows.Forms.Label
        Me.TextBox_TC_End3 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox_WTM_End3 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label_Audit_Gamma3 = New System.Windows.Forms.Label
        Me.TextBox_TC_Start3 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma3 = New System.Windows.Forms.Label
        Me.TextBox_WTM_Start3 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label_WTM_Total2 = New System.Windows.Forms.Label
        Me.TextBox_WTM_Gamma2 = New System.Windows.Forms.TextBox
        Me.Label_Encoder2 = New System.Windows.Forms.Label
        Me.TextBox_Vol2Test2 = New System.Windows.Forms.TextBox
        Me.Label_DGM_Result2 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label_Diff2 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label_WTM_TC_Avg2 = New System.Windows.Forms.Label
        Me.TextBox_TC_End2 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox_WTM_End2 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label_Audit_Gamma2 = New System.Windows.Forms.Label
        Me.TextBox_TC_Start2 = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma2 = New System.Windows.Forms.Label
        Me.TextBox_WTM_Start2 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label_DGM_Temp_ = New System.Windows.Forms.Label
        Me.Label_DGM_Temp = New System.Windows.Forms.Label
        Me.Label_WTM_Total = New System.Windows.Forms.Label
        Me.TextBox_WTM_Gamma = New System.Windows.Forms.TextBox
        Me.Label_Encoder = New System.Windows.Forms.Label
        Me.TextBox_Vol2Test = New System.Windows.Forms.TextBox
        Me.Label_DGM_Result = New System.Windows.Forms.Label
        Me.Label_1_B = New System.Windows.Forms.Label
        Me.Label_Diff = New System.Windows.Forms.Label
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.Label_WTM_TC_Avg = New System.Windows.Forms.Label
        Me.TextBox_TC_End = New System.Windows.Forms.TextBox
        Me.Label_Gammar_Dif1 = New System.Windows.Forms.Label
        Me.TextBox_WTM_End = New System.Windows.Forms.TextBox
        Me.Label_Encoder_ = New System.Windows.Forms.Label
        Me.Label_Audit_Gamma = New System.Windows.Forms.Label
        Me.TextBox_TC_Start = New System.Windows.Forms.TextBox
        Me.Label_Audit1_Gamma = New System.Windows.Forms.Label
        Me.Label_RFD_Temp = New System.Windows.Forms.Label
        Me.Label_DGM_Gamma = New System.Windows.Forms.Label
        Me.TextBox_WTM_Start = New System.Windows.Forms.TextBox
        Me.Label_Vol_2_Test = New System.Windows.Forms.Label
        Me.Label_RFD_Start = New System.Windows.Forms.Label
        Me.Label_Calib_Gamma = New System.Windows.Forms.Label
        Me.RadioButton_DGM_Use_English = New System.Windows.Forms.RadioButton
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.RadioButton_DGM_Use_Metric = New System.Windows.Forms.RadioButton
        Me.PictureBox_DGM = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.RadioButton_Using_DGM = New System.Windows.Forms.RadioButton
        Me.Label_DGM_ID = New System.Windows.Forms.Label
        Me.CheckBox_Use_Chiller = New System.Windows.Forms.CheckBox
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label_DGM_End_B = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox_DGM_Variation = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label_DGM = New System.Windows.Forms.Label
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label_SW_FW_Ver = New System.Windows.Forms.Label
        Me.TextBox_Audit_Notes = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox_Vac = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Panel_Vac_Row1 = New System.Windows.Forms.Panel
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label_Vac_Min1 = New System.Windows.Forms.Label
        Me.TextBox_Vac_Ref1 = New System.Windows.Forms.TextBox
        Me.Label_Vac_Max1 = New System.Windows.Forms.Label
        Me.Label_Vac_Con1 = New System.Windows.Forms.Label
        Me.Label_Vac_Result1 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Panel_Vac_Row2 = New System.Windows.Forms.Panel
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label_Vac_Min2 = New System.Windows.Forms.Label
        Me.TextBox_Vac_Ref2 = New System.Windows.Forms.TextBox
        Me.Label_Vac_Max2 = New System.Windows.Forms.Label
        Me.Label_Vac_Con2 = New System.Windows.Forms.Label
        Me.Label_Vac_Result2 = New System.Windows.Forms.Label
        Me.Label_Vac = New System.Windows.Forms.Label
        Me.Label_Vac_Unit2 = New System.Windows.Forms.Label
        Me.TextBox_Vac_Max = New System.Windows.Forms.TextBox
        Me.Label_Vac_Unit = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label_Baro = New System.Windows.Forms.Label
        Me.TextBox_Baro_Max = New System.Windows.Forms.TextBox
        Me.Panel_Baro_Row = New System.Windows.Forms.Panel
        Me.Label_Baro_Min = New System.Windows.Forms.Label
        Me.TextBox_Baro_Ref = New System.Windows.Forms.TextBox
        Me.Label_Baro_Max = New System.Windows.Forms.Label
        Me.Label_Baro_Con = New System.Windows.Forms.Label
        Me.Label_Baro_Result = New System.Windows.Forms.Label
        Me.Label_Baro_Unit = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label_Baro_Unit2 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.PictureBox_Baro = New System.Windows.Forms.PictureBox
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.TextBox_Final = New System.Windows.Forms.TextBox
        Me.Label_Console_Name = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox_Name = New System.Windows.Forms.TextBox
        Me.Label_By = New System.Windows.Forms.Label
        Me.Label_Date = New System.Windows.Forms.Label
        Me.Label_Title = New System.Windows.Forms.Label
        Me.Panel_TC = New System.Windows.Forms.Panel
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.PictureBox_TC = New System.Windows.Forms.PictureBox
        Me.TextBox_TC_Var_Max = New System.Windows.Forms.TextBox
        Me.Label_Final2 = New System.Windows.Forms.Label
        Me.Label_TC_Unit = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row1 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min1 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref1 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max1 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con1 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result1 = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row1 = New System.Windows.Forms.Panel
        Me.Label_TC_1_Min1 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref1 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max1 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con1 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result1 = New System.Windows.Forms.Label
        Me.Label_Stack_ = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row8 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min8 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref8 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max8 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con8 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result8 = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row7 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min7 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref7 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max7 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con7 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result7 = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row6 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min6 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref6 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max6 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con6 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result6 = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row5 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min5 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref5 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max5 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con5 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result5 = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row4 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min4 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref4 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max4 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con4 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result4 = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row3 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min3 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref3 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max3 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con3 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result3 = New System.Windows.Forms.Label
        Me.Panel_TC_2_Row2 = New System.Windows.Forms.Panel
        Me.Label_TC_2_Min2 = New System.Windows.Forms.Label
        Me.TextBox_TC_2_Ref2 = New System.Windows.Forms.TextBox
        Me.Label_TC_2_Max2 = New System.Windows.Forms.Label
        Me.Label_TC_2_Con2 = New System.Windows.Forms.Label
        Me.Label_TC_2_Result2 = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row8 = New System.Windows.Forms.Panel
        Me.Label_TC_1_Min8 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref8 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max8 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con8 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result8 = New System.Windows.Forms.Label
        Me.Label_Extra_ = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row7 = New System.Windows.Forms.Panel
        Me.Label_TC_1_Min7 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref7 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max7 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con7 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result7 = New System.Windows.Forms.Label
        Me.Label_DGM_ = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row6 = New System.Windows.Forms.Panel
        Me.Label_TC_1_Min6 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref6 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max6 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con6 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result6 = New System.Windows.Forms.Label
        Me.Label_Aux_ = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row5 = New System.Windows.Forms.Panel
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label_TC_1_Min5 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref5 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max5 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con5 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result5 = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row4 = New System.Windows.Forms.Panel
        Me.Label_TC_1_Min4 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref4 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max4 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con4 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result4 = New System.Windows.Forms.Label
        Me.Label_Filter_ = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row3 = New System.Windows.Forms.Panel
        Me.Label_TC_1_Min3 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref3 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max3 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con3 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result3 = New System.Windows.Forms.Label
        Me.Label_Oven_ = New System.Windows.Forms.Label
        Me.Panel_TC_1_Row2 = New System.Windows.Forms.Panel
        Me.Label_TC_1_Min2 = New System.Windows.Forms.Label
        Me.TextBox_TC_1_Ref2 = New System.Windows.Forms.TextBox
        Me.Label_TC_1_Max2 = New System.Windows.Forms.Label
        Me.Label_TC_1_Con2 = New System.Windows.Forms.Label
        Me.Label_TC_1_Result2 = New System.Windows.Forms.Label
        Me.Label_Probe_ = New System.Windows.Forms.Label
        Me.Label_Thermo = New System.Windows.Forms.Label
        Me.Panel_Del_P = New System.Windows.Forms.Panel
        Me.Panel_Del_P_Row1 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min1 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref1 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max1 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result1 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.PictureBox_Del_P = New System.Windows.Forms.PictureBox
        Me.TextBox_Del_P_Var_Max = New System.Windows.Forms.TextBox
        Me.Label_Delta_P_Unit = New System.Windows.Forms.Label
        Me.Label_Delta_P_Unit2 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Panel_Del_P_Row7 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min7 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref7 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max7 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con7 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result7 = New System.Windows.Forms.Label
        Me.Panel_Del_P_Row6 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min6 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref6 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max6 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con6 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result6 = New System.Windows.Forms.Label
        Me.Panel_Del_P_Row5 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min5 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref5 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max5 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con5 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result5 = New System.Windows.Forms.Label
        Me.Panel_Del_P_Row4 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min4 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref4 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max4 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con4 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result4 = New System.Windows.Forms.Label
        Me.Panel_Del_P_Row3 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min3 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref3 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max3 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con3 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result3 = New System.Windows.Forms.Label
        Me.Panel_Del_P_Row2 = New System.Windows.Forms.Panel
        Me.Label_Del_P_Min2 = New System.Windows.Forms.Label
        Me.TextBox_Del_P_Ref2 = New System.Windows.Forms.TextBox
        Me.Label_Del_P_Max2 = New System.Windows.Forms.Label
        Me.Label_Del_P_Con2 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label_Del_P_Result2 = New System.Windows.Forms.Label
        Me.Label_Delta_P = New System.Windows.Forms.Label
        Me.Panel_Del_H = New System.Windows.Forms.Panel
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Label_Del_H_Min7 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Ref7 = New System.Windows.Forms.TextBox
        Me.Label_Del_H_Max7 = New System.Windows.Forms.Label
        Me.Label_Del_H_Con7 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label_Del_H_Result7 = New System.Windows.Forms.Label
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Label_Del_H_Min6 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Ref6 = New System.Windows.Forms.TextBox
        Me.Label_Del_H_Max6 = New System.Windows.Forms.Label
        Me.Label_Del_H_Con6 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label_Del_H_Result6 = New System.Windows.Forms.Label
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Label_Del_H_Min5 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Ref5 = New System.Windows.Forms.TextBox
        Me.Label_Del_H_Max5 = New System.Windows.Forms.Label
        Me.Label_Del_H_Con5 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label_Del_H_Result5 = New System.Windows.Forms.Label
        Me.PictureBox_Del_H = New System.Windows.Forms.PictureBox
        Me.Label_Delta_H_Unit = New System.Windows.Forms.Label
        Me.Panel_Del_H_Row1 = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label_Del_H_Min1 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Ref1 = New System.Windows.Forms.TextBox
        Me.Label_Del_H_Max1 = New System.Windows.Forms.Label
        Me.Label_Del_H_Con1 = New System.Windows.Forms.Label
        Me.Label_Del_H_Result1 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Var_Max = New System.Windows.Forms.TextBox
        Me.Label_Delta_H_Unit2 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Panel_Del_H_Row4 = New System.Windows.Forms.Panel
        Me.Label_Del_H_Min4 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Ref4 = New System.Windows.Forms.TextBox
        Me.Label_Del_H_Max4 = New System.Windows.Forms.Label
        Me.Label_Del_H_Con4 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label_Del_H_Result4 = New System.Windows.Forms.Label
        Me.Panel_Del_H_Row3 = New System.Windows.Forms.Panel
        Me.Label_Del_H_Min3 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Ref3 = New System.Windows.Forms.TextBox
        Me.Label_Del_H_Max3 = New System.Windows.Forms.Label
        Me.Label_Del_H_Con3 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label_Del_H_Result3 = New System.Windows.Forms.Label
        Me.Panel_Del_H_Row2 = New System.Windows.Forms.Panel
        Me.Label_Del_H_Min2 = New System.Windows.Forms.Label
        Me.TextBox_Del_H_Ref2 = New System.Windows.Forms.TextBox
        Me.Label_Del_H_Max2 = New System.Windows.Forms.Label
        Me.Label_Del_H_Con2 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label_Del_H_Result2 = New System.Windows.Forms.Label
        Me.Label_Del_H = New System.Windows.Forms.Label
        Me.Panel_Main.SuspendLayout()
        Me.Panel_Audit.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel166.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel_DGM_B.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox_DGM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox_Vac, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Vac_Row1.SuspendLayout()
        Me.Panel_Vac_Row2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_Baro_Row.SuspendLayout()
        CType(Me.PictureBox_Baro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel_TC.SuspendLayout()
        CType(Me.PictureBox_TC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_TC_2_Row1.SuspendLayout()
        Me.Panel_TC_1_Row1.SuspendLayout()
        Me.Panel_TC_2_Row8.SuspendLayout()
        Me.Panel_TC_2_Row7.SuspendLayout()
        Me.Panel_TC_2_Row6.SuspendLayout()
        Me.Panel_TC_2_Row5.SuspendLayout()
        Me.Panel_TC_2_Row4.SuspendLayout()
        Me.Panel_TC_2_Row3.SuspendLayout()
        Me.Panel_TC_2_Row2.SuspendLayout()
        Me.Panel_TC_1_Row8.SuspendLayout()
        Me.Panel_TC_1_Row7.SuspendLayout()
        Me.Panel_TC_1_Row6.SuspendLayout()
        Me.Panel_TC_1_Row5.SuspendLayout()
        Me.Panel_TC_1_Row4.SuspendLayout()
        Me.Panel_TC_1_Row3.SuspendLayout()
        Me.Panel_TC_1_Row2.SuspendLayout()
        Me.Panel_Del_P.SuspendLayout()
        Me.Panel_Del_P_Row1.SuspendLayout()
        CType(Me.PictureBox_Del_P, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Del_P_Row7.SuspendLayout()
        Me.Panel_Del_P_Row6.SuspendLayout()
        Me.Panel_Del_P_Row5.SuspendLayout()
        Me.Panel_Del_P_Row4.SuspendLayout()
        Me.Panel_Del_P_Row3.SuspendLayout()
        Me.Panel_Del_P_Row2.SuspendLayout()
        Me.Panel_Del_H.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        CType(Me.PictureBox_Del_H, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_Del_H_Row1.SuspendLayout()
        Me.Panel_Del_H_Row4.SuspendLayout()
        Me.Panel_Del_H_Row3.SuspendLayout()
        Me.Panel_Del_H_Row2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_Main
        '
        Me.Panel_Main.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel_Main.BackgroundImage = My.Resources.Resources.background_textures_038
        Me.Panel_Main.Controls.Add(Me.Label5)
        Me.Panel_Main.Controls.Add(Me.Label6)
        Me.Panel_Main.Controls.Add(Me.Label2)
        Me.Panel_Main.Controls.Add(Me.Label1)
        Me.Panel_Main.Controls.Add(Me.Panel_Audit)
        Me.Panel_Main.Location = New System.Drawing.Point(0, 8)
        Me.Panel_Main.Name = "Panel_Main"
        Me.Panel_Main.Size = New System.Drawing.Size(1232, 946)
        Me.Panel_Main.TabIndex = 703
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(870, 915)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(349, 29)
        Me.Label5.TabIndex = 139
        Me.Label5.Text = "                                                        "
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(166, 915)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(589, 29)
        Me.Label6.TabIndex = 138
        Me.Label6.Text = "                                                                                " & _
            "                "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(803, 913)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(75, 29)
        Me.Label2.TabIndex = 136
        Me.Label2.Text = "Date: "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 913)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 29)
        Me.Label1.TabIndex = 135
        Me.Label1.Text = "Checked By: "
        '
        'Panel_Audit
        '
        Me.Panel_Audit.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel_Audit.BackColor = System.Drawing.Color.DarkGreen
        Me.Panel_Audit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_Audit.Controls.Add(Me.Label_Console_Info)
        Me.Panel_Audit.Controls.Add(Me.Panel13)
        Me.Panel_Audit.Controls.Add(Me.Panel_DGM_B)
        Me.Panel_Audit.Controls.Add(Me.Panel3)
        Me.Panel_Audit.Controls.Add(Me.Panel2)
        Me.Panel_Audit.Controls.Add(Me.Panel1)
        Me.Panel_Audit.Controls.Add(Me.Panel4)
        Me.Panel_Audit.Controls.Add(Me.Panel_TC)
        Me.Panel_Audit.Controls.Add(Me.Panel_Del_P)
        Me.Panel_Audit.Controls.Add(Me.Panel_Del_H)
        Me.Panel_Audit.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.Panel_Audit.Location = New System.Drawing.Point(0, 0)
        Me.Panel_Audit.Name = "Panel_Audit"
        Me.Panel_Audit.Size = New System.Drawing.Size(1233, 910)
        Me.Panel_Audit.TabIndex = 134
        '
        'Label_Console_Info
        '
        Me.Label_Console_Info.AutoSize = True
        Me.Label_Console_Info.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Console_Info.ForeColor = System.Drawing.Color.Black
        Me.Label_Console_Info.Location = New System.Drawing.Point(810, 622)
        Me.Label_Console_Info.Name = "Label_Console_Info"
        Me.Label_Console_Info.Size = New System.Drawing.Size(94, 17)
        Me.Label_Console_Info.TabIndex = 1269
        Me.Label_Console_Info.Text = "Console Info.:"
        Me.Label_Console_Info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Panel14)
        Me.Panel13.Controls.Add(Me.PictureBox1)
        Me.Panel13.Controls.Add(Me.Label42)
        Me.Panel13.Controls.Add(Me.Label47)
        Me.Panel13.Controls.Add(Me.Label51)
        Me.Panel13.Controls.Add(Me.Label54)
        Me.Panel13.Controls.Add(Me.Label66)
        Me.Panel13.Controls.Add(Me.Panel166)
        Me.Panel13.Controls.Add(Me.Panel16)
        Me.Panel13.Controls.Add(Me.Panel17)
        Me.Panel13.Controls.Add(Me.Panel18)
        Me.Panel13.Controls.Add(Me.Panel19)
        Me.Panel13.Controls.Add(Me.Panel20)
        Me.Panel13.Controls.Add(Me.Label114)
        Me.Panel13.Location = New System.Drawing.Point(805, 363)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(424, 252)
        Me.Panel13.TabIndex = 1268
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.MistyRose
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.Label_Del_P_Min8)
        Me.Panel14.Controls.Add(Me.TextBox_Del_P_Ref8)
        Me.Panel14.Controls.Add(Me.Label_Del_P_Max8)
        Me.Panel14.Controls.Add(Me.Label_Del_P_Con8)
        Me.Panel14.Controls.Add(Me.Label15)
        Me.Panel14.Controls.Add(Me.Label_Del_P_Result8)
        Me.Panel14.Location = New System.Drawing.Point(5, 50)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(410, 29)
        Me.Panel14.TabIndex = 993
        '
        'Label_Del_P_Min8
        '
        Me.Label_Del_P_Min8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min8.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min8.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min8.Name = "Label_Del_P_Min8"
        Me.Label_Del_P_Min8.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min8.TabIndex = 992
        Me.Label_Del_P_Min8.Text = " "
        Me.Label_Del_P_Min8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref8
        '
        Me.TextBox_Del_P_Ref8.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref8.Enabled = False
        Me.TextBox_Del_P_Ref8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref8.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref8.Name = "TextBox_Del_P_Ref8"
        Me.TextBox_Del_P_Ref8.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref8.TabIndex = 986
        Me.TextBox_Del_P_Ref8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max8
        '
        Me.Label_Del_P_Max8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max8.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max8.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max8.Name = "Label_Del_P_Max8"
        Me.Label_Del_P_Max8.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max8.TabIndex = 991
        Me.Label_Del_P_Max8.Text = " "
        Me.Label_Del_P_Max8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con8
        '
        Me.Label_Del_P_Con8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con8.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con8.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con8.Name = "Label_Del_P_Con8"
        Me.Label_Del_P_Con8.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con8.TabIndex = 988
        Me.Label_Del_P_Con8.Text = " "
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Teal
        Me.Label15.Location = New System.Drawing.Point(14, 5)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(48, 17)
        Me.Label15.TabIndex = 990
        Me.Label15.Text = "Zero-"
        '
        'Label_Del_P_Result8
        '
        Me.Label_Del_P_Result8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result8.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result8.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result8.Name = "Label_Del_P_Result8"
        Me.Label_Del_P_Result8.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result8.TabIndex = 989
        Me.Label_Del_P_Result8.Text = "      -"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.Check_AntiqueWhite
        Me.PictureBox1.Location = New System.Drawing.Point(79, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(20, 22)
        Me.PictureBox1.TabIndex = 1261
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(4, 31)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(71, 17)
        Me.Label42.TabIndex = 1255
        Me.Label42.Text = "(in-H2O)"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(102, 15)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(47, 32)
        Me.Label47.TabIndex = 1007
        Me.Label47.Text = "Ref. Value"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(158, 26)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(55, 23)
        Me.Label51.TabIndex = 1005
        Me.Label51.Text = "(Max.)"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(292, 26)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(55, 23)
        Me.Label54.TabIndex = 1006
        Me.Label54.Text = "(Min.)"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Blue
        Me.Label66.Location = New System.Drawing.Point(221, 17)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(61, 32)
        Me.Label66.TabIndex = 1004
        Me.Label66.Text = "Console Value"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel166
        '
        Me.Panel166.BackColor = System.Drawing.Color.MistyRose
        Me.Panel166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel166.Controls.Add(Me.Label_Del_P_Min14)
        Me.Panel166.Controls.Add(Me.TextBox_Del_P_Ref14)
        Me.Panel166.Controls.Add(Me.Label_Del_P_Max14)
        Me.Panel166.Controls.Add(Me.Label_Del_P_Con14)
        Me.Panel166.Controls.Add(Me.Label78)
        Me.Panel166.Controls.Add(Me.Label_Del_P_Result14)
        Me.Panel166.Location = New System.Drawing.Point(5, 218)
        Me.Panel166.Name = "Panel166"
        Me.Panel166.Size = New System.Drawing.Size(410, 29)
        Me.Panel166.TabIndex = 999
        '
        'Label_Del_P_Min14
        '
        Me.Label_Del_P_Min14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min14.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min14.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min14.Name = "Label_Del_P_Min14"
        Me.Label_Del_P_Min14.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min14.TabIndex = 992
        Me.Label_Del_P_Min14.Text = " "
        Me.Label_Del_P_Min14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref14
        '
        Me.TextBox_Del_P_Ref14.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref14.Enabled = False
        Me.TextBox_Del_P_Ref14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref14.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref14.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref14.Name = "TextBox_Del_P_Ref14"
        Me.TextBox_Del_P_Ref14.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref14.TabIndex = 986
        Me.TextBox_Del_P_Ref14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max14
        '
        Me.Label_Del_P_Max14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max14.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max14.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max14.Name = "Label_Del_P_Max14"
        Me.Label_Del_P_Max14.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max14.TabIndex = 991
        Me.Label_Del_P_Max14.Text = " "
        Me.Label_Del_P_Max14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con14
        '
        Me.Label_Del_P_Con14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con14.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con14.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con14.Name = "Label_Del_P_Con14"
        Me.Label_Del_P_Con14.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con14.TabIndex = 988
        Me.Label_Del_P_Con14.Text = " "
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Teal
        Me.Label78.Location = New System.Drawing.Point(14, 5)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(52, 17)
        Me.Label78.TabIndex = 990
        Me.Label78.Text = "(-) Hi-"
        '
        'Label_Del_P_Result14
        '
        Me.Label_Del_P_Result14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result14.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result14.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result14.Name = "Label_Del_P_Result14"
        Me.Label_Del_P_Result14.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result14.TabIndex = 989
        Me.Label_Del_P_Result14.Text = "      -"
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.MistyRose
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.Label_Del_P_Min13)
        Me.Panel16.Controls.Add(Me.TextBox_Del_P_Ref13)
        Me.Panel16.Controls.Add(Me.Label_Del_P_Max13)
        Me.Panel16.Controls.Add(Me.Label_Del_P_Con13)
        Me.Panel16.Controls.Add(Me.Label88)
        Me.Panel16.Controls.Add(Me.Label_Del_P_Result13)
        Me.Panel16.Location = New System.Drawing.Point(5, 190)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(410, 29)
        Me.Panel16.TabIndex = 998
        '
        'Label_Del_P_Min13
        '
        Me.Label_Del_P_Min13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min13.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min13.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min13.Name = "Label_Del_P_Min13"
        Me.Label_Del_P_Min13.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min13.TabIndex = 992
        Me.Label_Del_P_Min13.Text = " "
        Me.Label_Del_P_Min13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref13
        '
        Me.TextBox_Del_P_Ref13.BackColor = System.Drawing.Color.White
        Me.TextBox_Del_P_Ref13.Enabled = False
        Me.TextBox_Del_P_Ref13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_Del_P_Ref13.ForeColor = System.Drawing.Color.Blue
        Me.TextBox_Del_P_Ref13.Location = New System.Drawing.Point(96, 2)
        Me.TextBox_Del_P_Ref13.Name = "TextBox_Del_P_Ref13"
        Me.TextBox_Del_P_Ref13.Size = New System.Drawing.Size(42, 23)
        Me.TextBox_Del_P_Ref13.TabIndex = 986
        Me.TextBox_Del_P_Ref13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label_Del_P_Max13
        '
        Me.Label_Del_P_Max13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Max13.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Max13.Location = New System.Drawing.Point(155, 5)
        Me.Label_Del_P_Max13.Name = "Label_Del_P_Max13"
        Me.Label_Del_P_Max13.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Max13.TabIndex = 991
        Me.Label_Del_P_Max13.Text = " "
        Me.Label_Del_P_Max13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_Del_P_Con13
        '
        Me.Label_Del_P_Con13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Con13.ForeColor = System.Drawing.Color.Blue
        Me.Label_Del_P_Con13.Location = New System.Drawing.Point(223, 5)
        Me.Label_Del_P_Con13.Name = "Label_Del_P_Con13"
        Me.Label_Del_P_Con13.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Con13.TabIndex = 988
        Me.Label_Del_P_Con13.Text = " "
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Teal
        Me.Label88.Location = New System.Drawing.Point(14, 5)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(62, 17)
        Me.Label88.TabIndex = 990
        Me.Label88.Text = "(-) Mid-"
        '
        'Label_Del_P_Result13
        '
        Me.Label_Del_P_Result13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Result13.ForeColor = System.Drawing.Color.Green
        Me.Label_Del_P_Result13.Location = New System.Drawing.Point(348, 7)
        Me.Label_Del_P_Result13.Name = "Label_Del_P_Result13"
        Me.Label_Del_P_Result13.Size = New System.Drawing.Size(56, 13)
        Me.Label_Del_P_Result13.TabIndex = 989
        Me.Label_Del_P_Result13.Text = "      -"
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.MistyRose
        Me.Panel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel17.Controls.Add(Me.Label_Del_P_Min12)
        Me.Panel17.Controls.Add(Me.TextBox_Del_P_Ref12)
        Me.Panel17.Controls.Add(Me.Label_Del_P_Max12)
        Me.Panel17.Controls.Add(Me.Label_Del_P_Con12)
        Me.Panel17.Controls.Add(Me.Label94)
        Me.Panel17.Controls.Add(Me.Label_Del_P_Result12)
        Me.Panel17.Location = New System.Drawing.Point(5, 162)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(410, 29)
        Me.Panel17.TabIndex = 997
        '
        'Label_Del_P_Min12
        '
        Me.Label_Del_P_Min12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Del_P_Min12.ForeColor = System.Drawing.Color.Black
        Me.Label_Del_P_Min12.Location = New System.Drawing.Point(289, 5)
        Me.Label_Del_P_Min12.Name = "Label_Del_P_Min12"
        Me.Label_Del_P_Min12.Size = New System.Drawing.Size(49, 17)
        Me.Label_Del_P_Min12.TabIndex = 992
        Me.Label_Del_P_Min12.Text = " "
        Me.Label_Del_P_Min12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TextBox_Del_P_Ref12
        '
        Me.TextBox_Del_P_Ref12.BackColor = System.Drawing.Color.White
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub

End Class
